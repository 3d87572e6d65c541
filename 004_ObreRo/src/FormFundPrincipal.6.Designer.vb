Imports DevExpress.Data
Imports DevExpress.Utils
Imports DevExpress.XtraBars
Imports DevExpress.XtraEditors
Imports DevExpress.XtraEditors.Controls
Imports DevExpress.XtraEditors.DXErrorProvider
Imports DevExpress.XtraEditors.Repository
Imports DevExpress.XtraGrid
Imports DevExpress.XtraGrid.Columns
Imports DevExpress.XtraGrid.Views.Base
Imports DevExpress.XtraGrid.Views.Grid
Imports FendarenControls
Imports ObreRo.ModGlobal
Imports PelnoVik.Data
Imports PelnoVik.Service
Imports FendarenCommonLib.ModGlobal
Imports System.ComponentModel
Imports System.ServiceModel
Imports FendarenCommonLib
Imports System.ServiceModel.Description
Partial Class FormFundPrincipal
	Inherits DevExpress.XtraEditors.XtraForm

	'NOTE: The following procedure is required by the Windows Form Designer
	'It can be modified using the Windows Form Designer.  
	'Do not modify it using the code editor.
	<System.Diagnostics.DebuggerStepThrough()>
	Private Sub InitializeComponentPart6()

		Dim ConditionValidationRule11 As New DevExpress.XtraEditors.DXErrorProvider.ConditionValidationRule()
		Dim ConditionValidationRule12 As New DevExpress.XtraEditors.DXErrorProvider.ConditionValidationRule()
		Dim ConditionValidationRule13 As New DevExpress.XtraEditors.DXErrorProvider.ConditionValidationRule()
		Dim ConditionValidationRule14 As New DevExpress.XtraEditors.DXErrorProvider.ConditionValidationRule()
		Dim ConditionValidationRule15 As New DevExpress.XtraEditors.DXErrorProvider.ConditionValidationRule()
		Dim ConditionValidationRule16 As New DevExpress.XtraEditors.DXErrorProvider.ConditionValidationRule()
		Dim ConditionValidationRule17 As New DevExpress.XtraEditors.DXErrorProvider.ConditionValidationRule()
		Dim ConditionValidationRule18 As New DevExpress.XtraEditors.DXErrorProvider.ConditionValidationRule()
		Dim ConditionValidationRule19 As New DevExpress.XtraEditors.DXErrorProvider.ConditionValidationRule()
		Dim ConditionValidationRule20 As New DevExpress.XtraEditors.DXErrorProvider.ConditionValidationRule()
		Dim ConditionValidationRule21 As New DevExpress.XtraEditors.DXErrorProvider.ConditionValidationRule()
		Dim ConditionValidationRule22 As New DevExpress.XtraEditors.DXErrorProvider.ConditionValidationRule()
		Me.LblInceptionDate.Size = New System.Drawing.Size(81, 13)
		Me.LblInceptionDate.TabIndex = 3
		Me.LblInceptionDate.Text = "LblInceptionDate"
		Me.LblNatureOfBusiness.Location = New System.Drawing.Point(15, 116)
		Me.LblNatureOfBusiness.Margin = New System.Windows.Forms.Padding(3, 2, 3, 2)
		Me.LblNatureOfBusiness.Name = "LblNatureOfBusiness"
		Me.LblNatureOfBusiness.Size = New System.Drawing.Size(99, 13)
		Me.LblNatureOfBusiness.TabIndex = 2
		Me.LblNatureOfBusiness.Text = "LblNatureOfBusiness"
		Me.LblCompanyRegNo.Location = New System.Drawing.Point(15, 88)
		Me.LblCompanyRegNo.Margin = New System.Windows.Forms.Padding(3, 2, 3, 2)
		Me.LblCompanyRegNo.Name = "LblCompanyRegNo"
		Me.LblCompanyRegNo.Size = New System.Drawing.Size(90, 13)
		Me.LblCompanyRegNo.TabIndex = 1
		Me.LblCompanyRegNo.Text = "LblCompanyRegNo"
		Me.LblCorporateName.Location = New System.Drawing.Point(15, 60)
		Me.LblCorporateName.Margin = New System.Windows.Forms.Padding(3, 2, 3, 2)
		Me.LblCorporateName.Name = "LblCorporateName"
		Me.LblCorporateName.Size = New System.Drawing.Size(89, 13)
		Me.LblCorporateName.TabIndex = 0
		Me.LblCorporateName.Text = "LblCorporateName"
		Me.PgCorporate2.Controls.Add(Me.GroupControlCorporateMailingAdd)
		Me.PgCorporate2.Controls.Add(Me.GroupControlCorporateAdd)
		Me.PgCorporate2.Controls.Add(Me.CheckEditSameAddCorporate)
		Me.PgCorporate2.Controls.Add(Me.GroupControlCorporateTax)
		Me.PgCorporate2.DescriptionText = "Please Fill In the Details of Corporate"
		Me.PgCorporate2.Margin = New System.Windows.Forms.Padding(3, 2, 3, 2)
		Me.PgCorporate2.Name = "PgCorporate2"
		Me.PgCorporate2.Size = New System.Drawing.Size(775, 628)
		Me.PgCorporate2.Text = "Fund Amla Corporate Page"
		Me.GroupControlCorporateMailingAdd.Controls.Add(Me.CmbCorporateMailCity)
		Me.GroupControlCorporateMailingAdd.Controls.Add(Me.CmbCorporateMailState)
		Me.GroupControlCorporateMailingAdd.Controls.Add(Me.CmbCorporateMailCountry)
		Me.GroupControlCorporateMailingAdd.Controls.Add(Me.TxtCorporateMailPostcode)
		Me.GroupControlCorporateMailingAdd.Controls.Add(Me.TxtCorporateMailAddress)
		Me.GroupControlCorporateMailingAdd.Controls.Add(Me.LblCorporateMailCity)
		Me.GroupControlCorporateMailingAdd.Controls.Add(Me.LblCorporateMailState)
		Me.GroupControlCorporateMailingAdd.Controls.Add(Me.LblCorporateMailCountry)
		Me.GroupControlCorporateMailingAdd.Controls.Add(Me.LblCorporateMailPostcode)
		Me.GroupControlCorporateMailingAdd.Controls.Add(Me.LblCorporateMailAddress)
		Me.GroupControlCorporateMailingAdd.Location = New System.Drawing.Point(5, 31)
		Me.GroupControlCorporateMailingAdd.Margin = New System.Windows.Forms.Padding(3, 2, 3, 2)
		Me.GroupControlCorporateMailingAdd.Name = "GroupControlCorporateMailingAdd"
		Me.GroupControlCorporateMailingAdd.Size = New System.Drawing.Size(378, 194)
		Me.GroupControlCorporateMailingAdd.TabIndex = 127
		Me.GroupControlCorporateMailingAdd.Text = "GroupControlCorporateMailingAdd"
		Me.CmbCorporateMailCity.Location = New System.Drawing.Point(128, 154)
		Me.CmbCorporateMailCity.Name = "CmbCorporateMailCity"
		Me.CmbCorporateMailCity.Properties.Appearance.BackColor = System.Drawing.Color.LightGoldenrodYellow
		Me.CmbCorporateMailCity.Properties.AcceptEditorTextAsNewValue = DevExpress.Utils.DefaultBoolean.[True]
		Me.CmbCorporateMailCity.Properties.Appearance.Options.UseBackColor = True
		Me.CmbCorporateMailCity.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo), New DevExpress.XtraEditors.Controls.EditorButton()})
		Me.CmbCorporateMailCity.Properties.DropDownRows = 8
		Me.CmbCorporateMailCity.Properties.ExportMode = DevExpress.XtraEditors.Repository.ExportMode.Value
		Me.CmbCorporateMailCity.Properties.HotTrackItems = False
		Me.CmbCorporateMailCity.Properties.NullText = ""
		Me.CmbCorporateMailCity.Properties.SearchMode = DevExpress.XtraEditors.Controls.SearchMode.AutoComplete
		Me.CmbCorporateMailCity.Properties.ShowDropDown = DevExpress.XtraEditors.Controls.ShowDropDown.Never
		Me.CmbCorporateMailCity.Properties.TextEditStyle = DevExpress.XtraEditors.Controls.TextEditStyles.Standard
		Me.CmbCorporateMailCity.Size = New System.Drawing.Size(246, 20)
		Me.CmbCorporateMailCity.TabIndex = 5
		ConditionValidationRule11.ConditionOperator = DevExpress.XtraEditors.DXErrorProvider.ConditionOperator.IsNotBlank
		ConditionValidationRule11.ErrorText = "This value is not valid"
		Me.dvpCorporate2.SetValidationRule(Me.CmbCorporateMailCity, ConditionValidationRule11)
		Me.CmbCorporateMailState.Location = New System.Drawing.Point(128, 124)
		Me.CmbCorporateMailState.Name = "CmbCorporateMailState"
		Me.CmbCorporateMailState.Properties.Appearance.BackColor = System.Drawing.Color.LightGoldenrodYellow
		Me.CmbCorporateMailState.Properties.AcceptEditorTextAsNewValue = DevExpress.Utils.DefaultBoolean.[True]
		Me.CmbCorporateMailState.Properties.Appearance.Options.UseBackColor = True
		Me.CmbCorporateMailState.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo), New DevExpress.XtraEditors.Controls.EditorButton()})
		Me.CmbCorporateMailState.Properties.DropDownRows = 8
		Me.CmbCorporateMailState.Properties.ExportMode = DevExpress.XtraEditors.Repository.ExportMode.Value
		Me.CmbCorporateMailState.Properties.HotTrackItems = False
		Me.CmbCorporateMailState.Properties.NullText = ""
		Me.CmbCorporateMailState.Properties.SearchMode = DevExpress.XtraEditors.Controls.SearchMode.AutoComplete
		Me.CmbCorporateMailState.Properties.ShowDropDown = DevExpress.XtraEditors.Controls.ShowDropDown.Never
		Me.CmbCorporateMailState.Properties.TextEditStyle = DevExpress.XtraEditors.Controls.TextEditStyles.Standard
		Me.CmbCorporateMailState.Size = New System.Drawing.Size(246, 20)
		Me.CmbCorporateMailState.TabIndex = 4
		ConditionValidationRule12.ConditionOperator = DevExpress.XtraEditors.DXErrorProvider.ConditionOperator.IsNotBlank
		ConditionValidationRule12.ErrorText = "This value is not valid"
		Me.dvpCorporate2.SetValidationRule(Me.CmbCorporateMailState, ConditionValidationRule12)
		Me.CmbCorporateMailCountry.Location = New System.Drawing.Point(128, 94)
		Me.CmbCorporateMailCountry.Name = "CmbCorporateMailCountry"
		Me.CmbCorporateMailCountry.Properties.Appearance.BackColor = System.Drawing.Color.LightGoldenrodYellow
		Me.CmbCorporateMailCountry.Properties.Appearance.Options.UseBackColor = True
		Me.CmbCorporateMailCountry.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo), New DevExpress.XtraEditors.Controls.EditorButton()})
		Me.CmbCorporateMailCountry.Properties.DropDownRows = 8
		Me.CmbCorporateMailCountry.Properties.ExportMode = DevExpress.XtraEditors.Repository.ExportMode.Value
		Me.CmbCorporateMailCountry.Properties.HotTrackItems = False
		Me.CmbCorporateMailCountry.Properties.NullText = ""
		Me.CmbCorporateMailCountry.Properties.SearchMode = DevExpress.XtraEditors.Controls.SearchMode.AutoComplete
		Me.CmbCorporateMailCountry.Properties.ShowDropDown = DevExpress.XtraEditors.Controls.ShowDropDown.Never
		Me.CmbCorporateMailCountry.Properties.TextEditStyle = DevExpress.XtraEditors.Controls.TextEditStyles.Standard
		Me.CmbCorporateMailCountry.Size = New System.Drawing.Size(246, 20)
		Me.CmbCorporateMailCountry.TabIndex = 3
		ConditionValidationRule13.ConditionOperator = DevExpress.XtraEditors.DXErrorProvider.ConditionOperator.IsNotBlank
		ConditionValidationRule13.ErrorText = "This value is not valid"
		Me.dvpCorporate2.SetValidationRule(Me.CmbCorporateMailCountry, ConditionValidationRule13)
		Me.TxtCorporateMailPostcode.Location = New System.Drawing.Point(128, 65)
		Me.TxtCorporateMailPostcode.Margin = New System.Windows.Forms.Padding(3, 2, 3, 2)
		Me.TxtCorporateMailPostcode.Name = "TxtCorporateMailPostcode"
		Me.TxtCorporateMailPostcode.Properties.Appearance.BackColor = System.Drawing.Color.LightGoldenrodYellow
		Me.TxtCorporateMailPostcode.Properties.Appearance.Options.UseBackColor = True
		Me.TxtCorporateMailPostcode.Size = New System.Drawing.Size(246, 20)
		Me.TxtCorporateMailPostcode.TabIndex = 2
		ConditionValidationRule14.ConditionOperator = DevExpress.XtraEditors.DXErrorProvider.ConditionOperator.IsNotBlank
		ConditionValidationRule14.ErrorText = "This value is not valid"
		Me.dvpCorporate2.SetValidationRule(Me.TxtCorporateMailPostcode, ConditionValidationRule14)
		Me.TxtCorporateMailAddress.Location = New System.Drawing.Point(128, 35)
		Me.TxtCorporateMailAddress.Margin = New System.Windows.Forms.Padding(3, 2, 3, 2)
		Me.TxtCorporateMailAddress.Name = "TxtCorporateMailAddress"
		Me.TxtCorporateMailAddress.Properties.Appearance.BackColor = System.Drawing.Color.LightGoldenrodYellow
		Me.TxtCorporateMailAddress.Properties.Appearance.Options.UseBackColor = True
		Me.TxtCorporateMailAddress.Size = New System.Drawing.Size(246, 20)
		Me.TxtCorporateMailAddress.TabIndex = 1
		ConditionValidationRule15.ConditionOperator = DevExpress.XtraEditors.DXErrorProvider.ConditionOperator.IsNotBlank
		ConditionValidationRule15.ErrorText = "This value is not valid"
		Me.dvpCorporate2.SetValidationRule(Me.TxtCorporateMailAddress, ConditionValidationRule15)
		Me.LblCorporateMailCity.Location = New System.Drawing.Point(12, 156)
		Me.LblCorporateMailCity.Margin = New System.Windows.Forms.Padding(3, 2, 3, 2)
		Me.LblCorporateMailCity.Name = "LblCorporateMailCity"
		Me.LblCorporateMailCity.Size = New System.Drawing.Size(99, 13)
		Me.LblCorporateMailCity.TabIndex = 9
		Me.LblCorporateMailCity.Text = "LblCorporateMailCity"
		Me.LblCorporateMailState.Location = New System.Drawing.Point(12, 127)
		Me.LblCorporateMailState.Margin = New System.Windows.Forms.Padding(3, 2, 3, 2)
		Me.LblCorporateMailState.Name = "LblCorporateMailState"
		Me.LblCorporateMailState.Size = New System.Drawing.Size(106, 13)
		Me.LblCorporateMailState.TabIndex = 8
		Me.LblCorporateMailState.Text = "LblCorporateMailState"
		Me.LblCorporateMailCountry.Location = New System.Drawing.Point(12, 97)
		Me.LblCorporateMailCountry.Margin = New System.Windows.Forms.Padding(3, 2, 3, 2)
		Me.LblCorporateMailCountry.Name = "LblCorporateMailCountry"
		Me.LblCorporateMailCountry.Size = New System.Drawing.Size(119, 13)
		Me.LblCorporateMailCountry.TabIndex = 7
		Me.LblCorporateMailCountry.Text = "LblCorporateMailCountry"
		Me.LblCorporateMailPostcode.Location = New System.Drawing.Point(12, 67)
		Me.LblCorporateMailPostcode.Margin = New System.Windows.Forms.Padding(3, 2, 3, 2)
		Me.LblCorporateMailPostcode.Name = "LblCorporateMailPostcode"
		Me.LblCorporateMailPostcode.Size = New System.Drawing.Size(124, 13)
		Me.LblCorporateMailPostcode.TabIndex = 6
		Me.LblCorporateMailPostcode.Text = "LblCorporateMailPostcode"
		Me.LblCorporateMailAddress.Location = New System.Drawing.Point(12, 37)
		Me.LblCorporateMailAddress.Margin = New System.Windows.Forms.Padding(3, 2, 3, 2)
		Me.LblCorporateMailAddress.Name = "LblCorporateMailAddress"
		Me.LblCorporateMailAddress.Size = New System.Drawing.Size(119, 13)
		Me.LblCorporateMailAddress.TabIndex = 5
		Me.LblCorporateMailAddress.Text = "LblCorporateMailAddress"
		Me.GroupControlCorporateAdd.Controls.Add(Me.CmbCorporateCity)
		Me.GroupControlCorporateAdd.Controls.Add(Me.CmbCorporateState)
		Me.GroupControlCorporateAdd.Controls.Add(Me.CmbCorporateCountry)
		Me.GroupControlCorporateAdd.Controls.Add(Me.TxtCorporatePostcode)
		Me.GroupControlCorporateAdd.Controls.Add(Me.TxtCorporateAddress)
		Me.GroupControlCorporateAdd.Controls.Add(Me.LblCorporateCity)
		Me.GroupControlCorporateAdd.Controls.Add(Me.LblCorporateState)
		Me.GroupControlCorporateAdd.Controls.Add(Me.LblCorporateCountry)
		Me.GroupControlCorporateAdd.Controls.Add(Me.LblCorporatePostcode)
		Me.GroupControlCorporateAdd.Controls.Add(Me.LblCorporateAddress)
		Me.GroupControlCorporateAdd.Location = New System.Drawing.Point(388, 31)
		Me.GroupControlCorporateAdd.Margin = New System.Windows.Forms.Padding(3, 2, 3, 2)
		Me.GroupControlCorporateAdd.Name = "GroupControlCorporateAdd"
		Me.GroupControlCorporateAdd.Size = New System.Drawing.Size(387, 194)
		Me.GroupControlCorporateAdd.TabIndex = 126
		Me.GroupControlCorporateAdd.Text = "GroupControlCorporateAdd"
		Me.CmbCorporateCity.Location = New System.Drawing.Point(124, 154)
		Me.CmbCorporateCity.Name = "CmbCorporateCity"
		Me.CmbCorporateCity.Properties.Appearance.BackColor = System.Drawing.Color.LightGoldenrodYellow
		Me.CmbCorporateCity.Properties.AcceptEditorTextAsNewValue = DevExpress.Utils.DefaultBoolean.[True]
		Me.CmbCorporateCity.Properties.Appearance.Options.UseBackColor = True
		Me.CmbCorporateCity.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo), New DevExpress.XtraEditors.Controls.EditorButton()})
		Me.CmbCorporateCity.Properties.DropDownRows = 8
		Me.CmbCorporateCity.Properties.ExportMode = DevExpress.XtraEditors.Repository.ExportMode.Value
		Me.CmbCorporateCity.Properties.HotTrackItems = False
		Me.CmbCorporateCity.Properties.NullText = ""
		Me.CmbCorporateCity.Properties.SearchMode = DevExpress.XtraEditors.Controls.SearchMode.AutoComplete
		Me.CmbCorporateCity.Properties.ShowDropDown = DevExpress.XtraEditors.Controls.ShowDropDown.Never
		Me.CmbCorporateCity.Properties.TextEditStyle = DevExpress.XtraEditors.Controls.TextEditStyles.Standard
		Me.CmbCorporateCity.Size = New System.Drawing.Size(255, 20)
		Me.CmbCorporateCity.TabIndex = 10
		ConditionValidationRule16.ConditionOperator = DevExpress.XtraEditors.DXErrorProvider.ConditionOperator.IsNotBlank
		ConditionValidationRule16.ErrorText = "This value is not valid"
		Me.dvpCorporate2.SetValidationRule(Me.CmbCorporateCity, ConditionValidationRule16)
		Me.CmbCorporateState.Location = New System.Drawing.Point(124, 124)
		Me.CmbCorporateState.Name = "CmbCorporateState"
		Me.CmbCorporateState.Properties.Appearance.BackColor = System.Drawing.Color.LightGoldenrodYellow
		Me.CmbCorporateState.Properties.AcceptEditorTextAsNewValue = DevExpress.Utils.DefaultBoolean.[True]
		Me.CmbCorporateState.Properties.Appearance.Options.UseBackColor = True
		Me.CmbCorporateState.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo), New DevExpress.XtraEditors.Controls.EditorButton()})
		Me.CmbCorporateState.Properties.DropDownRows = 8
		Me.CmbCorporateState.Properties.ExportMode = DevExpress.XtraEditors.Repository.ExportMode.Value
		Me.CmbCorporateState.Properties.HotTrackItems = False
		Me.CmbCorporateState.Properties.NullText = ""
		Me.CmbCorporateState.Properties.SearchMode = DevExpress.XtraEditors.Controls.SearchMode.AutoComplete
		Me.CmbCorporateState.Properties.ShowDropDown = DevExpress.XtraEditors.Controls.ShowDropDown.Never
		Me.CmbCorporateState.Properties.TextEditStyle = DevExpress.XtraEditors.Controls.TextEditStyles.Standard
		Me.CmbCorporateState.Size = New System.Drawing.Size(255, 20)
		Me.CmbCorporateState.TabIndex = 9
		ConditionValidationRule17.ConditionOperator = DevExpress.XtraEditors.DXErrorProvider.ConditionOperator.IsNotBlank
		ConditionValidationRule17.ErrorText = "This value is not valid"
		Me.dvpCorporate2.SetValidationRule(Me.CmbCorporateState, ConditionValidationRule17)
		Me.CmbCorporateCountry.Location = New System.Drawing.Point(124, 94)
		Me.CmbCorporateCountry.Name = "CmbCorporateCountry"
		Me.CmbCorporateCountry.Properties.Appearance.BackColor = System.Drawing.Color.LightGoldenrodYellow
		Me.CmbCorporateCountry.Properties.Appearance.Options.UseBackColor = True
		Me.CmbCorporateCountry.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo), New DevExpress.XtraEditors.Controls.EditorButton()})
		Me.CmbCorporateCountry.Properties.DropDownRows = 8
		Me.CmbCorporateCountry.Properties.ExportMode = DevExpress.XtraEditors.Repository.ExportMode.Value
		Me.CmbCorporateCountry.Properties.HotTrackItems = False
		Me.CmbCorporateCountry.Properties.NullText = ""
		Me.CmbCorporateCountry.Properties.SearchMode = DevExpress.XtraEditors.Controls.SearchMode.AutoComplete
		Me.CmbCorporateCountry.Properties.ShowDropDown = DevExpress.XtraEditors.Controls.ShowDropDown.Never
		Me.CmbCorporateCountry.Properties.TextEditStyle = DevExpress.XtraEditors.Controls.TextEditStyles.Standard
		Me.CmbCorporateCountry.Size = New System.Drawing.Size(255, 20)
		Me.CmbCorporateCountry.TabIndex = 8
		ConditionValidationRule18.ConditionOperator = DevExpress.XtraEditors.DXErrorProvider.ConditionOperator.IsNotBlank
		ConditionValidationRule18.ErrorText = "This value is not valid"
		Me.dvpCorporate2.SetValidationRule(Me.CmbCorporateCountry, ConditionValidationRule18)
		Me.TxtCorporatePostcode.Location = New System.Drawing.Point(124, 65)
		Me.TxtCorporatePostcode.Margin = New System.Windows.Forms.Padding(3, 2, 3, 2)
		Me.TxtCorporatePostcode.Name = "TxtCorporatePostcode"
		Me.TxtCorporatePostcode.Properties.Appearance.BackColor = System.Drawing.Color.LightGoldenrodYellow
		Me.TxtCorporatePostcode.Properties.Appearance.Options.UseBackColor = True
		Me.TxtCorporatePostcode.Size = New System.Drawing.Size(255, 20)
		Me.TxtCorporatePostcode.TabIndex = 7
		ConditionValidationRule19.ConditionOperator = DevExpress.XtraEditors.DXErrorProvider.ConditionOperator.IsNotBlank
		ConditionValidationRule19.ErrorText = "This value is not valid"
		Me.dvpCorporate2.SetValidationRule(Me.TxtCorporatePostcode, ConditionValidationRule19)
		Me.TxtCorporateAddress.Location = New System.Drawing.Point(124, 35)
		Me.TxtCorporateAddress.Margin = New System.Windows.Forms.Padding(3, 2, 3, 2)
		Me.TxtCorporateAddress.Name = "TxtCorporateAddress"
		Me.TxtCorporateAddress.Properties.Appearance.BackColor = System.Drawing.Color.LightGoldenrodYellow
		Me.TxtCorporateAddress.Properties.Appearance.Options.UseBackColor = True
		Me.TxtCorporateAddress.Size = New System.Drawing.Size(255, 20)
		Me.TxtCorporateAddress.TabIndex = 6
		ConditionValidationRule20.ConditionOperator = DevExpress.XtraEditors.DXErrorProvider.ConditionOperator.IsNotBlank
		ConditionValidationRule20.ErrorText = "This value is not valid"
		Me.dvpCorporate2.SetValidationRule(Me.TxtCorporateAddress, ConditionValidationRule20)
		Me.LblCorporateCity.Location = New System.Drawing.Point(12, 156)
		Me.LblCorporateCity.Margin = New System.Windows.Forms.Padding(3, 2, 3, 2)
		Me.LblCorporateCity.Name = "LblCorporateCity"
		Me.LblCorporateCity.Size = New System.Drawing.Size(81, 13)
		Me.LblCorporateCity.TabIndex = 4
		Me.LblCorporateCity.Text = "LblCorporateCity"
		Me.LblCorporateState.Location = New System.Drawing.Point(12, 127)
		Me.LblCorporateState.Margin = New System.Windows.Forms.Padding(3, 2, 3, 2)
		Me.LblCorporateState.Name = "LblCorporateState"
		Me.LblCorporateState.Size = New System.Drawing.Size(88, 13)
		Me.LblCorporateState.TabIndex = 3
		Me.LblCorporateState.Text = "LblCorporateState"
		Me.LblCorporateCountry.Location = New System.Drawing.Point(12, 97)
		Me.LblCorporateCountry.Margin = New System.Windows.Forms.Padding(3, 2, 3, 2)
		Me.LblCorporateCountry.Name = "LblCorporateCountry"
		Me.LblCorporateCountry.Size = New System.Drawing.Size(101, 13)
		Me.LblCorporateCountry.TabIndex = 2
		Me.LblCorporateCountry.Text = "LblCorporateCountry"
		Me.LblCorporatePostcode.Location = New System.Drawing.Point(12, 67)
		Me.LblCorporatePostcode.Margin = New System.Windows.Forms.Padding(3, 2, 3, 2)
		Me.LblCorporatePostcode.Name = "LblCorporatePostcode"
		Me.LblCorporatePostcode.Size = New System.Drawing.Size(106, 13)
		Me.LblCorporatePostcode.TabIndex = 1
		Me.LblCorporatePostcode.Text = "LblCorporatePostcode"
		Me.LblCorporateAddress.Location = New System.Drawing.Point(12, 37)
		Me.LblCorporateAddress.Margin = New System.Windows.Forms.Padding(3, 2, 3, 2)
		Me.LblCorporateAddress.Name = "LblCorporateAddress"
		Me.LblCorporateAddress.Size = New System.Drawing.Size(101, 13)
		Me.LblCorporateAddress.TabIndex = 0
		Me.LblCorporateAddress.Text = "LblCorporateAddress"
		Me.CheckEditSameAddCorporate.Location = New System.Drawing.Point(388, 9)
		Me.CheckEditSameAddCorporate.Name = "CheckEditSameAddCorporate"
		Me.CheckEditSameAddCorporate.Properties.Caption = "Same as Mailing Address"
		Me.CheckEditSameAddCorporate.Size = New System.Drawing.Size(197, 18)
		Me.CheckEditSameAddCorporate.TabIndex = 0
		Me.GroupControlCorporateTax.Controls.Add(Me.TextBox4)
		Me.GroupControlCorporateTax.Controls.Add(Me.GridControl2)
		Me.GroupControlCorporateTax.Controls.Add(Me.LblTaxDeclareCorporate)
		Me.GroupControlCorporateTax.Controls.Add(Me.CmbTaxDeclareCorporate)
		Me.GroupControlCorporateTax.Location = New System.Drawing.Point(3, 230)
		Me.GroupControlCorporateTax.Margin = New System.Windows.Forms.Padding(3, 2, 3, 2)
		Me.GroupControlCorporateTax.Name = "GroupControlCorporateTax"
		Me.GroupControlCorporateTax.Size = New System.Drawing.Size(775, 322)
		Me.GroupControlCorporateTax.TabIndex = 120
		Me.GroupControlCorporateTax.Text = "GroupControlCorporateTax"
		Me.TextBox4.BorderStyle = System.Windows.Forms.BorderStyle.None
		Me.TextBox4.Location = New System.Drawing.Point(18, 58)
		Me.TextBox4.Margin = New System.Windows.Forms.Padding(3, 2, 3, 2)
		Me.TextBox4.Name = "TextBox4"
		Me.TextBox4.Size = New System.Drawing.Size(561, 14)
		Me.TextBox4.TabIndex = 121
		Me.TextBox4.Text = "Please complete the following table if you choose the 2nd or 4th option from Tax D" &
			"eclaration list above."
		Me.GridControl2.EmbeddedNavigator.Margin = New System.Windows.Forms.Padding(3, 2, 3, 2)
		Me.GridControl2.Location = New System.Drawing.Point(4, 76)
		Me.GridControl2.MainView = Me.GridView2
		Me.GridControl2.Margin = New System.Windows.Forms.Padding(3, 2, 3, 2)
		Me.GridControl2.Name = "GridControl2"
		Me.GridControl2.RepositoryItems.AddRange(New DevExpress.XtraEditors.Repository.RepositoryItem() {Me.cmbReasonCPLookup})
		Me.GridControl2.Size = New System.Drawing.Size(766, 240)
		Me.GridControl2.TabIndex = 12
		Me.GridControl2.ViewCollection.AddRange(New DevExpress.XtraGrid.Views.Base.BaseView() {Me.GridView2})
		Me.GridView2.Columns.AddRange(New DevExpress.XtraGrid.Columns.GridColumn() {Me.GcprFundCode, Me.GcprPrincipal, Me.GcprControlPerson, Me.GcprCountry, Me.GcprTIN, Me.GcprReason, Me.GcprReasonDetails})
		Me.GridView2.DetailHeight = 284
		Me.GridView2.GridControl = Me.GridControl2
		Me.GridView2.Name = "GridView2"
		Me.GcprFundCode.Caption = "FundCode"
		Me.GcprFundCode.FieldName = "qFundCode"
		Me.GcprFundCode.MinWidth = 21
		Me.GcprFundCode.Name = "GcprFundCode"
		Me.GcprFundCode.Visible = True
		Me.GcprFundCode.VisibleIndex = 0
		Me.GcprFundCode.Width = 81
		Me.GcprPrincipal.Caption = "Principal"
		Me.GcprPrincipal.FieldName = "Principal"
		Me.GcprPrincipal.MinWidth = 21
		Me.GcprPrincipal.Name = "GcprPrincipal"
		Me.GcprPrincipal.Visible = True
		Me.GcprPrincipal.VisibleIndex = 1
		Me.GcprPrincipal.Width = 81
		Me.GcprControlPerson.Caption = "ControlPerson"
		Me.GcprControlPerson.FieldName = "ControlPerson"
		Me.GcprControlPerson.MinWidth = 21
		Me.GcprControlPerson.Name = "GcprControlPerson"
		Me.GcprControlPerson.Visible = True
		Me.GcprControlPerson.VisibleIndex = 2
		Me.GcprControlPerson.Width = 81
		Me.GcprCountry.Caption = "Country"
		Me.GcprCountry.FieldName = "qCountryID"
		Me.GcprCountry.MinWidth = 21
		Me.GcprCountry.Name = "GcprCountry"
		Me.GcprCountry.Visible = True
		Me.GcprCountry.VisibleIndex = 3
		Me.GcprCountry.Width = 81
		Me.GcprTIN.Caption = "TIN"
		Me.GcprTIN.FieldName = "TIN"
		Me.GcprTIN.MinWidth = 21
		Me.GcprTIN.Name = "GcprTIN"
		Me.GcprTIN.Visible = True
		Me.GcprTIN.VisibleIndex = 4
		Me.GcprTIN.Width = 81
		Me.GcprReason.Caption = "Reason"
		Me.GcprReason.ColumnEdit = Me.cmbReasonCPLookup
		Me.GcprReason.FieldName = "Reason"
		Me.GcprReason.MinWidth = 21
		Me.GcprReason.Name = "GcprReason"
		Me.GcprReason.Visible = True
		Me.GcprReason.VisibleIndex = 5
		Me.GcprReason.Width = 81
		Me.cmbReasonCPLookup.AutoHeight = False
		Me.cmbReasonCPLookup.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
		Me.cmbReasonCPLookup.Name = "cmbReasonCPLookup"
		Me.GcprReasonDetails.Caption = "ReasonDetails"
		Me.GcprReasonDetails.FieldName = "ReasonDetails"
		Me.GcprReasonDetails.MinWidth = 21
		Me.GcprReasonDetails.Name = "GcprReasonDetails"
		Me.GcprReasonDetails.Visible = True
		Me.GcprReasonDetails.VisibleIndex = 6
		Me.GcprReasonDetails.Width = 81
		Me.LblTaxDeclareCorporate.Location = New System.Drawing.Point(15, 28)
		Me.LblTaxDeclareCorporate.Margin = New System.Windows.Forms.Padding(3, 2, 3, 2)
		Me.LblTaxDeclareCorporate.Name = "LblTaxDeclareCorporate"
		Me.LblTaxDeclareCorporate.Size = New System.Drawing.Size(116, 13)
		Me.LblTaxDeclareCorporate.TabIndex = 117
		Me.LblTaxDeclareCorporate.Text = "LblTaxDeclareCorporate"
		Me.CmbTaxDeclareCorporate.Location = New System.Drawing.Point(178, 26)
		Me.CmbTaxDeclareCorporate.Margin = New System.Windows.Forms.Padding(3, 2, 3, 2)
		Me.CmbTaxDeclareCorporate.Name = "CmbTaxDeclareCorporate"
		Me.CmbTaxDeclareCorporate.Properties.Appearance.BackColor = System.Drawing.Color.LightGoldenrodYellow
		Me.CmbTaxDeclareCorporate.Properties.Appearance.Options.UseBackColor = True
		Me.CmbTaxDeclareCorporate.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
		Me.CmbTaxDeclareCorporate.Properties.Items.AddRange(New Object() {"Tax resident of Malaysia and do not have tax residency with other countries", "Tax resident of Malaysia and have tax residency with other countries", "Not tax resident of Malaysia and do not have tax residency with other countries", "Not tax resident of Malaysia and have tax residency with other countries"})
		Me.CmbTaxDeclareCorporate.Size = New System.Drawing.Size(592, 20)
		Me.CmbTaxDeclareCorporate.TabIndex = 11
		ConditionValidationRule21.ConditionOperator = DevExpress.XtraEditors.DXErrorProvider.ConditionOperator.IsNotBlank
		ConditionValidationRule21.ErrorText = "This value is not valid"
		Me.dvpCorporate2.SetValidationRule(Me.CmbTaxDeclareCorporate, ConditionValidationRule21)
		Me.PgIndividual4.Controls.Add(Me.GroupControlJointApplicantTax)
		Me.PgIndividual4.Controls.Add(Me.RadioGrpMode)
		Me.PgIndividual4.Controls.Add(Me.GroupControlAuthorizedSign)
		Me.PgIndividual4.DescriptionText = "Please Fill In the Details of Joint Applicant"
		Me.PgIndividual4.Margin = New System.Windows.Forms.Padding(3, 2, 3, 2)
		Me.PgIndividual4.Name = "PgIndividual4"
		Me.PgIndividual4.Size = New System.Drawing.Size(775, 628)
		Me.PgIndividual4.Text = "Fund Amla Joint Applicant Page"
		Me.GroupControlJointApplicantTax.Controls.Add(Me.TextBox3)
		Me.GroupControlJointApplicantTax.Controls.Add(Me.GridControl3)
		Me.GroupControlJointApplicantTax.Controls.Add(Me.LblTaxDeclareJointApplicant)
		Me.GroupControlJointApplicantTax.Controls.Add(Me.CmbTaxDeclareJointApplicant)
		Me.GroupControlJointApplicantTax.Location = New System.Drawing.Point(3, 2)
		Me.GroupControlJointApplicantTax.Margin = New System.Windows.Forms.Padding(3, 2, 3, 2)
		Me.GroupControlJointApplicantTax.Name = "GroupControlJointApplicantTax"
		Me.GroupControlJointApplicantTax.Size = New System.Drawing.Size(775, 318)
		Me.GroupControlJointApplicantTax.TabIndex = 121
		Me.GroupControlJointApplicantTax.Text = "GroupControlJointApplicantTax"
		Me.TextBox3.BorderStyle = System.Windows.Forms.BorderStyle.None
		Me.TextBox3.Location = New System.Drawing.Point(15, 60)
		Me.TextBox3.Margin = New System.Windows.Forms.Padding(3, 2, 3, 2)
		Me.TextBox3.Name = "TextBox3"
		Me.TextBox3.Size = New System.Drawing.Size(561, 14)
		Me.TextBox3.TabIndex = 121
		Me.TextBox3.Text = "Please complete the following table if you choose the 2nd or 4th option from Tax D" &
			"eclaration list above."
		Me.GridControl3.EmbeddedNavigator.Margin = New System.Windows.Forms.Padding(3, 2, 3, 2)
		Me.GridControl3.Location = New System.Drawing.Point(4, 78)
		Me.GridControl3.MainView = Me.GridView3
		Me.GridControl3.Margin = New System.Windows.Forms.Padding(3, 2, 3, 2)
		Me.GridControl3.Name = "GridControl3"
		Me.GridControl3.RepositoryItems.AddRange(New DevExpress.XtraEditors.Repository.RepositoryItem() {Me.cmbReasonJALookup})
		Me.GridControl3.Size = New System.Drawing.Size(762, 236)
		Me.GridControl3.TabIndex = 1
		Me.GridControl3.ViewCollection.AddRange(New DevExpress.XtraGrid.Views.Base.BaseView() {Me.GridView3})
		Me.GridView3.Columns.AddRange(New DevExpress.XtraGrid.Columns.GridColumn() {Me.gcJAFundCode, Me.gcJAPrincipal, Me.gcJAControlPerson, Me.gcJACountryID, Me.gcJATIN, Me.gcJAReason, Me.gcJAReasonDetails})
		Me.GridView3.DetailHeight = 284
		Me.GridView3.GridControl = Me.GridControl3
		Me.GridView3.Name = "GridView3"
		Me.gcJAFundCode.Caption = "FundCode"
		Me.gcJAFundCode.FieldName = "qFundCode"
		Me.gcJAFundCode.MinWidth = 21
		Me.gcJAFundCode.Name = "gcJAFundCode"
		Me.gcJAFundCode.Visible = True
		Me.gcJAFundCode.VisibleIndex = 0
		Me.gcJAFundCode.Width = 81
		Me.gcJAPrincipal.Caption = "Principal"
		Me.gcJAPrincipal.FieldName = "Principal"
		Me.gcJAPrincipal.MinWidth = 21
		Me.gcJAPrincipal.Name = "gcJAPrincipal"
		Me.gcJAPrincipal.Visible = True
		Me.gcJAPrincipal.VisibleIndex = 1
		Me.gcJAPrincipal.Width = 81
		Me.gcJAControlPerson.Caption = "ControlPerson"
		Me.gcJAControlPerson.FieldName = "ControlPerson"
		Me.gcJAControlPerson.MinWidth = 21
		Me.gcJAControlPerson.Name = "gcJAControlPerson"
		Me.gcJAControlPerson.Visible = True
		Me.gcJAControlPerson.VisibleIndex = 2
		Me.gcJAControlPerson.Width = 81
		Me.gcJACountryID.Caption = "Country"
		Me.gcJACountryID.FieldName = "qCountryID"
		Me.gcJACountryID.MinWidth = 21
		Me.gcJACountryID.Name = "gcJACountryID"
		Me.gcJACountryID.Visible = True
		Me.gcJACountryID.VisibleIndex = 3
		Me.gcJACountryID.Width = 81
		Me.gcJATIN.Caption = "TIN"
		Me.gcJATIN.FieldName = "TIN"
		Me.gcJATIN.MinWidth = 21
		Me.gcJATIN.Name = "gcJATIN"
		Me.gcJATIN.Visible = True
		Me.gcJATIN.VisibleIndex = 4
		Me.gcJATIN.Width = 81
		Me.gcJAReason.Caption = "Reason"
		Me.gcJAReason.ColumnEdit = Me.cmbReasonJALookup
		Me.gcJAReason.FieldName = "Reason"
		Me.gcJAReason.MinWidth = 21
		Me.gcJAReason.Name = "gcJAReason"
		Me.gcJAReason.Visible = True
		Me.gcJAReason.VisibleIndex = 5
		Me.gcJAReason.Width = 81
		Me.cmbReasonJALookup.AutoHeight = False
		Me.cmbReasonJALookup.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
		Me.cmbReasonJALookup.Name = "cmbReasonJALookup"
		Me.gcJAReasonDetails.Caption = "ReasonDetails"
		Me.gcJAReasonDetails.FieldName = "ReasonDetails"
		Me.gcJAReasonDetails.MinWidth = 21
		Me.gcJAReasonDetails.Name = "gcJAReasonDetails"
		Me.gcJAReasonDetails.Visible = True
		Me.gcJAReasonDetails.VisibleIndex = 6
		Me.gcJAReasonDetails.Width = 81
		Me.LblTaxDeclareJointApplicant.Location = New System.Drawing.Point(15, 32)
		Me.LblTaxDeclareJointApplicant.Margin = New System.Windows.Forms.Padding(3, 2, 3, 2)
		Me.LblTaxDeclareJointApplicant.Name = "LblTaxDeclareJointApplicant"
		Me.LblTaxDeclareJointApplicant.Size = New System.Drawing.Size(134, 13)
		Me.LblTaxDeclareJointApplicant.TabIndex = 0
		Me.LblTaxDeclareJointApplicant.Text = "LblTaxDeclareJointApplicant"
		Me.CmbTaxDeclareJointApplicant.Location = New System.Drawing.Point(188, 30)
		Me.CmbTaxDeclareJointApplicant.Margin = New System.Windows.Forms.Padding(3, 2, 3, 2)
		Me.CmbTaxDeclareJointApplicant.Name = "CmbTaxDeclareJointApplicant"
		Me.CmbTaxDeclareJointApplicant.Properties.Appearance.BackColor = System.Drawing.Color.LightGoldenrodYellow
		Me.CmbTaxDeclareJointApplicant.Properties.Appearance.Options.UseBackColor = True
		Me.CmbTaxDeclareJointApplicant.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
		Me.CmbTaxDeclareJointApplicant.Properties.Items.AddRange(New Object() {"Tax resident of Malaysia and do not have tax residency with other countries", "Tax resident of Malaysia and have tax residency with other countries", "Not tax resident of Malaysia and do not have tax residency with other countries", "Not tax resident of Malaysia and have tax residency with other countries"})
		Me.CmbTaxDeclareJointApplicant.Size = New System.Drawing.Size(579, 20)
		Me.CmbTaxDeclareJointApplicant.TabIndex = 0
		ConditionValidationRule22.ConditionOperator = DevExpress.XtraEditors.DXErrorProvider.ConditionOperator.IsNotBlank
		ConditionValidationRule22.ErrorText = "This value is not valid"
		Me.dvpIndividual4.SetValidationRule(Me.CmbTaxDeclareJointApplicant, ConditionValidationRule22)
		Me.RadioGrpMode.Location = New System.Drawing.Point(7, 359)
		Me.RadioGrpMode.Name = "RadioGrpMode"
		Me.RadioGrpMode.Properties.Appearance.BackColor = System.Drawing.Color.Transparent
		Me.RadioGrpMode.Properties.Appearance.Options.UseBackColor = True
		Me.RadioGrpMode.Properties.BorderStyle = DevExpress.XtraEditors.Controls.BorderStyles.NoBorder
		Me.RadioGrpMode.Properties.Items.AddRange(New DevExpress.XtraEditors.Controls.RadioGroupItem() {New DevExpress.XtraEditors.Controls.RadioGroupItem(Nothing, "Principal Applicant To Sign"), New DevExpress.XtraEditors.Controls.RadioGroupItem(Nothing, "Either One To Sign"), New DevExpress.XtraEditors.Controls.RadioGroupItem(Nothing, "Both To Sign")})
		Me.RadioGrpMode.Size = New System.Drawing.Size(762, 24)
		Me.RadioGrpMode.TabIndex = 2
		Me.GroupControlAuthorizedSign.Location = New System.Drawing.Point(3, 334)
		Me.GroupControlAuthorizedSign.Margin = New System.Windows.Forms.Padding(3, 2, 3, 2)
		Me.GroupControlAuthorizedSign.Name = "GroupControlAuthorizedSign"
		Me.GroupControlAuthorizedSign.Size = New System.Drawing.Size(771, 61)
		Me.GroupControlAuthorizedSign.TabIndex = 120
		Me.GroupControlAuthorizedSign.Text = "GroupControlAuthorizedSign"
		Me.PgInvestmentCriteria.Controls.Add(Me.GCInvestmentDetails)
		Me.PgInvestmentCriteria.DescriptionText = "Please Fill In the Investment Details"
		Me.PgInvestmentCriteria.Margin = New System.Windows.Forms.Padding(3, 2, 3, 2)
		Me.PgInvestmentCriteria.Name = "PgInvestmentCriteria"
		Me.PgInvestmentCriteria.Size = New System.Drawing.Size(775, 628)
		Me.PgInvestmentCriteria.Text = "Fund Amla Investment Details"
		Me.GCInvestmentDetails.Controls.Add(Me.GCInvestmentAssetClient)
		Me.GCInvestmentDetails.Controls.Add(Me.TextBox9)
		Me.GCInvestmentDetails.Controls.Add(Me.TxtInitialInvesmentAmt)
		Me.GCInvestmentDetails.Controls.Add(Me.TextBox8)
		Me.GCInvestmentDetails.Controls.Add(Me.TextBox7)
		Me.GCInvestmentDetails.Controls.Add(Me.RadioGroup2)
		Me.GCInvestmentDetails.Location = New System.Drawing.Point(3, 2)
		Me.GCInvestmentDetails.Margin = New System.Windows.Forms.Padding(3, 2, 3, 2)
		Me.GCInvestmentDetails.Name = "GCInvestmentDetails"
		Me.GCInvestmentDetails.Size = New System.Drawing.Size(759, 622)
		Me.GCInvestmentDetails.TabIndex = 0
		Me.GCInvestmentDetails.Text = "GCInvestmentDetails"
		Me.GCInvestmentAssetClient.Controls.Add(Me.TxtOthersInvestment)
		Me.GCInvestmentAssetClient.Controls.Add(Me.ChkOthers)
		Me.GCInvestmentAssetClient.Controls.Add(Me.ChkIPO)
		Me.GCInvestmentAssetClient.Controls.Add(Me.ChkSyariahStock)
		Me.GCInvestmentAssetClient.Controls.Add(Me.ChkEthicalFund)
		Me.GCInvestmentAssetClient.Controls.Add(Me.ChkForeignSec)
		Me.GCInvestmentAssetClient.Controls.Add(Me.ChkUnitTrust)
		Me.GCInvestmentAssetClient.Controls.Add(Me.ChkStock)
		Me.GCInvestmentAssetClient.Controls.Add(Me.ChkBond)
		Me.GCInvestmentAssetClient.Controls.Add(Me.ChkCash)
		Me.GCInvestmentAssetClient.Location = New System.Drawing.Point(0, 126)
		Me.GCInvestmentAssetClient.Margin = New System.Windows.Forms.Padding(3, 2, 3, 2)
		Me.GCInvestmentAssetClient.Name = "GCInvestmentAssetClient"
		Me.GCInvestmentAssetClient.Size = New System.Drawing.Size(759, 330)
		Me.GCInvestmentAssetClient.TabIndex = 132
		Me.GCInvestmentAssetClient.Text = "GCInvestmentAssetClient"
		Me.TxtOthersInvestment.Location = New System.Drawing.Point(9, 236)
		Me.TxtOthersInvestment.Margin = New System.Windows.Forms.Padding(3, 2, 3, 2)
		Me.TxtOthersInvestment.Name = "TxtOthersInvestment"
		Me.TxtOthersInvestment.Size = New System.Drawing.Size(737, 20)
		Me.TxtOthersInvestment.TabIndex = 131
		Me.ChkOthers.Location = New System.Drawing.Point(9, 214)
		Me.ChkOthers.Margin = New System.Windows.Forms.Padding(3, 2, 3, 2)
		Me.ChkOthers.Name = "ChkOthers"
		Me.ChkOthers.Properties.Caption = "Others (please specify any other investment objective, limitations, instructions " &
			"or restrictions)"
		Me.ChkOthers.Size = New System.Drawing.Size(724, 18)
		Me.ChkOthers.TabIndex = 8
		Me.ChkIPO.Location = New System.Drawing.Point(9, 192)
		Me.ChkIPO.Margin = New System.Windows.Forms.Padding(3, 2, 3, 2)
		Me.ChkIPO.Name = "ChkIPO"
		Me.ChkIPO.Properties.Caption = "Initial Public Offering (IPO) and Private Placement (Local & Foreign Securities) " &
			"only"
		Me.ChkIPO.Size = New System.Drawing.Size(724, 18)
		Me.ChkIPO.TabIndex = 7
		Me.ChkSyariahStock.Location = New System.Drawing.Point(9, 170)
		Me.ChkSyariahStock.Margin = New System.Windows.Forms.Padding(3, 2, 3, 2)
	End Sub

End Class
