Partial Class FormFundWizard
    Inherits DevExpress.XtraEditors.XtraForm

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponentPart4()
        Dim EditorButtonImageOptions13 As DevExpress.XtraEditors.Controls.EditorButtonImageOptions = New DevExpress.XtraEditors.Controls.EditorButtonImageOptions()
        Dim SerializableAppearanceObject61 As DevExpress.Utils.SerializableAppearanceObject = New DevExpress.Utils.SerializableAppearanceObject()
        Dim SerializableAppearanceObject62 As DevExpress.Utils.SerializableAppearanceObject = New DevExpress.Utils.SerializableAppearanceObject()
        Dim SerializableAppearanceObject63 As DevExpress.Utils.SerializableAppearanceObject = New DevExpress.Utils.SerializableAppearanceObject()
        Dim SerializableAppearanceObject64 As DevExpress.Utils.SerializableAppearanceObject = New DevExpress.Utils.SerializableAppearanceObject()
        Dim SuperToolTip8 As DevExpress.Utils.SuperToolTip = New DevExpress.Utils.SuperToolTip()
        Dim ToolTipTitleItem29 As DevExpress.Utils.ToolTipTitleItem = New DevExpress.Utils.ToolTipTitleItem()
        Dim ToolTipItem29 As DevExpress.Utils.ToolTipItem = New DevExpress.Utils.ToolTipItem()
        Dim ConditionValidationRule10 As DevExpress.XtraEditors.DXErrorProvider.ConditionValidationRule = New DevExpress.XtraEditors.DXErrorProvider.ConditionValidationRule()
        Dim ConditionValidationRule11 As DevExpress.XtraEditors.DXErrorProvider.ConditionValidationRule = New DevExpress.XtraEditors.DXErrorProvider.ConditionValidationRule()
        Dim ConditionValidationRule12 As DevExpress.XtraEditors.DXErrorProvider.ConditionValidationRule = New DevExpress.XtraEditors.DXErrorProvider.ConditionValidationRule()
        Dim ConditionValidationRule13 As DevExpress.XtraEditors.DXErrorProvider.ConditionValidationRule = New DevExpress.XtraEditors.DXErrorProvider.ConditionValidationRule()
        Dim ConditionValidationRule14 As DevExpress.XtraEditors.DXErrorProvider.ConditionValidationRule = New DevExpress.XtraEditors.DXErrorProvider.ConditionValidationRule()
        Dim ConditionValidationRule15 As DevExpress.XtraEditors.DXErrorProvider.ConditionValidationRule = New DevExpress.XtraEditors.DXErrorProvider.ConditionValidationRule()
        CType(Me.txtWebsite.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtEmail.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtPostalCode.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.CmbCity.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.CmbState.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.CmbCountry.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtAddress.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtContactPerson.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.GrpConfidentialInfo.SuspendLayout()
        CType(Me.txtHiddenAddress3.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtHiddenAddress2.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtHiddenAddress1.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtHiddenName2.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtHiddenName1.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.GrpAgent.SuspendLayout()
        CType(Me.CmbAgentCode.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.PageFundInfo_2.SuspendLayout()
        Me.grpFundInformation2.SuspendLayout()
        Me.XtraScrollableControl1.SuspendLayout()
        CType(Me.CmbBaseFund.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.CmbWithdrawalFlag.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TxtEmail2.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.CmbBndTranMethod.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.cmbAmortMethod.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.CmbExchgGnL.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.CmbGSTExpFlag.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtRiskFactor.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.cmbSkipAmortAccre.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'txtWebsite
        '
        Me.txtWebsite.Properties.Appearance.BackColor = System.Drawing.Color.White
        Me.txtWebsite.Properties.Appearance.Options.UseBackColor = True
        Me.txtWebsite.Properties.MaxLength = 128
        Me.txtWebsite.Size = New System.Drawing.Size(175, 22)
        Me.txtWebsite.TabIndex = 8
        '
        'txtEmail
        '
        Me.txtEmail.Location = New System.Drawing.Point(499, 33)
        Me.txtEmail.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.txtEmail.Name = "txtEmail"
        Me.txtEmail.Properties.Appearance.BackColor = System.Drawing.Color.White
        Me.txtEmail.Properties.Appearance.Options.UseBackColor = True
        Me.txtEmail.Properties.MaxLength = 128
        Me.txtEmail.Size = New System.Drawing.Size(175, 22)
        Me.txtEmail.TabIndex = 7
        '
        'txtPostalCode
        '
        Me.txtPostalCode.Location = New System.Drawing.Point(157, 193)
        Me.txtPostalCode.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.txtPostalCode.Name = "txtPostalCode"
        Me.txtPostalCode.Properties.Appearance.BackColor = System.Drawing.Color.White
        Me.txtPostalCode.Properties.Appearance.Options.UseBackColor = True
        Me.txtPostalCode.Properties.MaxLength = 16
        Me.txtPostalCode.Size = New System.Drawing.Size(175, 22)
        Me.txtPostalCode.TabIndex = 6
        '
        'CmbCity
        '
        Me.CmbCity.Location = New System.Drawing.Point(157, 161)
        Me.CmbCity.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.CmbCity.Name = "CmbCity"
        Me.CmbCity.Properties.Appearance.BackColor = System.Drawing.Color.White
        Me.CmbCity.Properties.Appearance.Options.UseBackColor = True
        Me.CmbCity.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo), New DevExpress.XtraEditors.Controls.EditorButton(), New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Clear)})
        Me.CmbCity.Properties.DropDownRows = 8
        Me.CmbCity.Properties.ExportMode = DevExpress.XtraEditors.Repository.ExportMode.DisplayText
        Me.CmbCity.Properties.HotTrackItems = False
        Me.CmbCity.Properties.MaxLength = 5
        Me.CmbCity.Properties.NullText = ""
        Me.CmbCity.Properties.SearchMode = DevExpress.XtraEditors.Controls.SearchMode.OnlyInPopup
        Me.CmbCity.Properties.ShowDropDown = DevExpress.XtraEditors.Controls.ShowDropDown.SingleClick
        Me.CmbCity.Properties.TextEditStyle = DevExpress.XtraEditors.Controls.TextEditStyles.Standard
        Me.CmbCity.Size = New System.Drawing.Size(175, 22)
        Me.CmbCity.TabIndex = 5
        '
        'CmbState
        '
        Me.CmbState.Location = New System.Drawing.Point(157, 129)
        Me.CmbState.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.CmbState.Name = "CmbState"
        Me.CmbState.Properties.Appearance.BackColor = System.Drawing.Color.White
        Me.CmbState.Properties.Appearance.Options.UseBackColor = True
        Me.CmbState.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo), New DevExpress.XtraEditors.Controls.EditorButton(), New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Clear)})
        Me.CmbState.Properties.DropDownRows = 8
        Me.CmbState.Properties.ExportMode = DevExpress.XtraEditors.Repository.ExportMode.DisplayText
        Me.CmbState.Properties.HotTrackItems = False
        Me.CmbState.Properties.MaxLength = 5
        Me.CmbState.Properties.NullText = ""
        Me.CmbState.Properties.SearchMode = DevExpress.XtraEditors.Controls.SearchMode.OnlyInPopup
        Me.CmbState.Properties.ShowDropDown = DevExpress.XtraEditors.Controls.ShowDropDown.SingleClick
        Me.CmbState.Properties.TextEditStyle = DevExpress.XtraEditors.Controls.TextEditStyles.Standard
        Me.CmbState.Size = New System.Drawing.Size(175, 22)
        Me.CmbState.TabIndex = 4
        '
        'CmbCountry
        '
        Me.CmbCountry.Location = New System.Drawing.Point(157, 97)
        Me.CmbCountry.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.CmbCountry.Name = "CmbCountry"
        Me.CmbCountry.Properties.Appearance.BackColor = System.Drawing.Color.White
        Me.CmbCountry.Properties.Appearance.Options.UseBackColor = True
        Me.CmbCountry.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo), New DevExpress.XtraEditors.Controls.EditorButton(), New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Clear)})
        Me.CmbCountry.Properties.DropDownRows = 8
        Me.CmbCountry.Properties.ExportMode = DevExpress.XtraEditors.Repository.ExportMode.DisplayText
        Me.CmbCountry.Properties.HotTrackItems = False
        Me.CmbCountry.Properties.MaxLength = 2
        Me.CmbCountry.Properties.NullText = ""
        Me.CmbCountry.Properties.SearchMode = DevExpress.XtraEditors.Controls.SearchMode.OnlyInPopup
        Me.CmbCountry.Properties.ShowDropDown = DevExpress.XtraEditors.Controls.ShowDropDown.SingleClick
        Me.CmbCountry.Properties.TextEditStyle = DevExpress.XtraEditors.Controls.TextEditStyles.Standard
        Me.CmbCountry.Size = New System.Drawing.Size(175, 22)
        Me.CmbCountry.TabIndex = 3
        '
        'txtAddress
        '
        Me.txtAddress.Location = New System.Drawing.Point(157, 65)
        Me.txtAddress.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.txtAddress.Name = "txtAddress"
        Me.txtAddress.Properties.Appearance.BackColor = System.Drawing.Color.White
        Me.txtAddress.Properties.Appearance.Options.UseBackColor = True
        Me.txtAddress.Properties.MaxLength = 150
        Me.txtAddress.Size = New System.Drawing.Size(175, 22)
        Me.txtAddress.TabIndex = 2
        '
        'txtContactPerson
        '
        Me.txtContactPerson.Location = New System.Drawing.Point(157, 33)
        Me.txtContactPerson.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.txtContactPerson.Name = "txtContactPerson"
        Me.txtContactPerson.Properties.Appearance.BackColor = System.Drawing.Color.White
        Me.txtContactPerson.Properties.Appearance.Options.UseBackColor = True
        Me.txtContactPerson.Properties.MaxLength = 100
        Me.txtContactPerson.Size = New System.Drawing.Size(175, 22)
        Me.txtContactPerson.TabIndex = 1
        '
        'LblKWSPCode
        '
        Me.LblKWSPCode.AutoSize = True
        Me.LblKWSPCode.Location = New System.Drawing.Point(378, 197)
        Me.LblKWSPCode.Name = "LblKWSPCode"
        Me.LblKWSPCode.Size = New System.Drawing.Size(95, 17)
        Me.LblKWSPCode.TabIndex = 25
        Me.LblKWSPCode.Text = "LblKWSPCode"
        '
        'LblContactPerson
        '
        Me.LblContactPerson.AutoSize = True
        Me.LblContactPerson.Location = New System.Drawing.Point(41, 37)
        Me.LblContactPerson.Name = "LblContactPerson"
        Me.LblContactPerson.Size = New System.Drawing.Size(116, 17)
        Me.LblContactPerson.TabIndex = 9
        Me.LblContactPerson.Text = "LblContactPerson"
        '
        'LblAddress
        '
        Me.LblAddress.AutoSize = True
        Me.LblAddress.Location = New System.Drawing.Point(41, 69)
        Me.LblAddress.Name = "LblAddress"
        Me.LblAddress.Size = New System.Drawing.Size(73, 17)
        Me.LblAddress.TabIndex = 11
        Me.LblAddress.Text = "LblAddress"
        '
        'LblICNumber
        '
        Me.LblICNumber.AutoSize = True
        Me.LblICNumber.Location = New System.Drawing.Point(378, 165)
        Me.LblICNumber.Name = "LblICNumber"
        Me.LblICNumber.Size = New System.Drawing.Size(87, 17)
        Me.LblICNumber.TabIndex = 29
        Me.LblICNumber.Text = "LblICNumber"
        '
        'LblCity
        '
        Me.LblCity.AutoSize = True
        Me.LblCity.Location = New System.Drawing.Point(41, 165)
        Me.LblCity.Name = "LblCity"
        Me.LblCity.Size = New System.Drawing.Size(49, 17)
        Me.LblCity.TabIndex = 7
        Me.LblCity.Text = "LblCity"
        '
        'LblFax
        '
        Me.LblFax.AutoSize = True
        Me.LblFax.Location = New System.Drawing.Point(378, 133)
        Me.LblFax.Name = "LblFax"
        Me.LblFax.Size = New System.Drawing.Size(47, 17)
        Me.LblFax.TabIndex = 27
        Me.LblFax.Text = "LblFax"
        '
        'LblPostalCode
        '
        Me.LblPostalCode.AutoSize = True
        Me.LblPostalCode.Location = New System.Drawing.Point(41, 197)
        Me.LblPostalCode.Name = "LblPostalCode"
        Me.LblPostalCode.Size = New System.Drawing.Size(93, 17)
        Me.LblPostalCode.TabIndex = 15
        Me.LblPostalCode.Text = "LblPostalCode"
        '
        'LblTel
        '
        Me.LblTel.AutoSize = True
        Me.LblTel.Location = New System.Drawing.Point(378, 101)
        Me.LblTel.Name = "LblTel"
        Me.LblTel.Size = New System.Drawing.Size(42, 17)
        Me.LblTel.TabIndex = 19
        Me.LblTel.Text = "LblTel"
        '
        'LblState
        '
        Me.LblState.AutoSize = True
        Me.LblState.Location = New System.Drawing.Point(41, 133)
        Me.LblState.Name = "LblState"
        Me.LblState.Size = New System.Drawing.Size(57, 17)
        Me.LblState.TabIndex = 17
        Me.LblState.Text = "LblState"
        '
        'LblWebsite
        '
        Me.LblWebsite.AutoSize = True
        Me.LblWebsite.Location = New System.Drawing.Point(378, 69)
        Me.LblWebsite.Name = "LblWebsite"
        Me.LblWebsite.Size = New System.Drawing.Size(74, 17)
        Me.LblWebsite.TabIndex = 23
        Me.LblWebsite.Text = "LblWebsite"
        '
        'LblCountry
        '
        Me.LblCountry.AutoSize = True
        Me.LblCountry.Location = New System.Drawing.Point(41, 101)
        Me.LblCountry.Name = "LblCountry"
        Me.LblCountry.Size = New System.Drawing.Size(76, 17)
        Me.LblCountry.TabIndex = 13
        Me.LblCountry.Text = "LblCountry"
        '
        'LblEmail
        '
        Me.LblEmail.AutoSize = True
        Me.LblEmail.Location = New System.Drawing.Point(378, 37)
        Me.LblEmail.Name = "LblEmail"
        Me.LblEmail.Size = New System.Drawing.Size(56, 17)
        Me.LblEmail.TabIndex = 21
        Me.LblEmail.Text = "LblEmail"
        '
        'GrpConfidentialInfo
        '
        Me.GrpConfidentialInfo.Controls.Add(Me.txtHiddenAddress3)
        Me.GrpConfidentialInfo.Controls.Add(Me.txtHiddenAddress2)
        Me.GrpConfidentialInfo.Controls.Add(Me.txtHiddenAddress1)
        Me.GrpConfidentialInfo.Controls.Add(Me.txtHiddenName2)
        Me.GrpConfidentialInfo.Controls.Add(Me.txtHiddenName1)
        Me.GrpConfidentialInfo.Controls.Add(Me.LblHiddenAddress3)
        Me.GrpConfidentialInfo.Controls.Add(Me.LblHiddenAddress2)
        Me.GrpConfidentialInfo.Controls.Add(Me.LblHiddenAddress1)
        Me.GrpConfidentialInfo.Controls.Add(Me.LblHiddenName2)
        Me.GrpConfidentialInfo.Controls.Add(Me.LblHiddenName1)
        Me.GrpConfidentialInfo.Location = New System.Drawing.Point(3, 327)
        Me.GrpConfidentialInfo.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.GrpConfidentialInfo.Name = "GrpConfidentialInfo"
        Me.GrpConfidentialInfo.Size = New System.Drawing.Size(714, 140)
        Me.GrpConfidentialInfo.TabIndex = 1
        Me.GrpConfidentialInfo.Text = "GrpConfidentialInfo"
        Me.GrpConfidentialInfo.Visible = False
        '
        'txtHiddenAddress3
        '
        Me.txtHiddenAddress3.Location = New System.Drawing.Point(499, 97)
        Me.txtHiddenAddress3.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.txtHiddenAddress3.Name = "txtHiddenAddress3"
        Me.txtHiddenAddress3.Properties.Appearance.BackColor = System.Drawing.Color.White
        Me.txtHiddenAddress3.Properties.Appearance.Options.UseBackColor = True
        Me.txtHiddenAddress3.Properties.MaxLength = 150
        Me.txtHiddenAddress3.Size = New System.Drawing.Size(175, 22)
        Me.txtHiddenAddress3.TabIndex = 17
        '
        'txtHiddenAddress2
        '
        Me.txtHiddenAddress2.Location = New System.Drawing.Point(499, 65)
        Me.txtHiddenAddress2.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.txtHiddenAddress2.Name = "txtHiddenAddress2"
        Me.txtHiddenAddress2.Properties.Appearance.BackColor = System.Drawing.Color.White
        Me.txtHiddenAddress2.Properties.Appearance.Options.UseBackColor = True
        Me.txtHiddenAddress2.Properties.MaxLength = 150
        Me.txtHiddenAddress2.Size = New System.Drawing.Size(175, 22)
        Me.txtHiddenAddress2.TabIndex = 16
        '
        'txtHiddenAddress1
        '
        Me.txtHiddenAddress1.Location = New System.Drawing.Point(499, 33)
        Me.txtHiddenAddress1.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.txtHiddenAddress1.Name = "txtHiddenAddress1"
        Me.txtHiddenAddress1.Properties.Appearance.BackColor = System.Drawing.Color.White
        Me.txtHiddenAddress1.Properties.Appearance.Options.UseBackColor = True
        Me.txtHiddenAddress1.Properties.MaxLength = 150
        Me.txtHiddenAddress1.Size = New System.Drawing.Size(175, 22)
        Me.txtHiddenAddress1.TabIndex = 15
        '
        'txtHiddenName2
        '
        Me.txtHiddenName2.Location = New System.Drawing.Point(157, 65)
        Me.txtHiddenName2.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.txtHiddenName2.Name = "txtHiddenName2"
        Me.txtHiddenName2.Properties.Appearance.BackColor = System.Drawing.Color.White
        Me.txtHiddenName2.Properties.Appearance.Options.UseBackColor = True
        Me.txtHiddenName2.Properties.MaxLength = 50
        Me.txtHiddenName2.Size = New System.Drawing.Size(175, 22)
        Me.txtHiddenName2.TabIndex = 14
        '
        'txtHiddenName1
        '
        Me.txtHiddenName1.Location = New System.Drawing.Point(157, 33)
        Me.txtHiddenName1.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.txtHiddenName1.Name = "txtHiddenName1"
        Me.txtHiddenName1.Properties.Appearance.BackColor = System.Drawing.Color.White
        Me.txtHiddenName1.Properties.Appearance.Options.UseBackColor = True
        Me.txtHiddenName1.Properties.MaxLength = 50
        Me.txtHiddenName1.Size = New System.Drawing.Size(175, 22)
        Me.txtHiddenName1.TabIndex = 13
        '
        'LblHiddenAddress3
        '
        Me.LblHiddenAddress3.AutoSize = True
        Me.LblHiddenAddress3.Location = New System.Drawing.Point(378, 101)
        Me.LblHiddenAddress3.Name = "LblHiddenAddress3"
        Me.LblHiddenAddress3.Size = New System.Drawing.Size(123, 17)
        Me.LblHiddenAddress3.TabIndex = 25
        Me.LblHiddenAddress3.Text = "LblHiddenAddress3"
        '
        'LblHiddenAddress2
        '
        Me.LblHiddenAddress2.AutoSize = True
        Me.LblHiddenAddress2.Location = New System.Drawing.Point(378, 69)
        Me.LblHiddenAddress2.Name = "LblHiddenAddress2"
        Me.LblHiddenAddress2.Size = New System.Drawing.Size(123, 17)
        Me.LblHiddenAddress2.TabIndex = 24
        Me.LblHiddenAddress2.Text = "LblHiddenAddress2"
        '
        'LblHiddenAddress1
        '
        Me.LblHiddenAddress1.AutoSize = True
        Me.LblHiddenAddress1.Location = New System.Drawing.Point(378, 37)
        Me.LblHiddenAddress1.Name = "LblHiddenAddress1"
        Me.LblHiddenAddress1.Size = New System.Drawing.Size(123, 17)
        Me.LblHiddenAddress1.TabIndex = 26
        Me.LblHiddenAddress1.Text = "LblHiddenAddress1"
        '
        'LblHiddenName2
        '
        Me.LblHiddenName2.AutoSize = True
        Me.LblHiddenName2.Location = New System.Drawing.Point(41, 69)
        Me.LblHiddenName2.Name = "LblHiddenName2"
        Me.LblHiddenName2.Size = New System.Drawing.Size(110, 17)
        Me.LblHiddenName2.TabIndex = 21
        Me.LblHiddenName2.Text = "LblHiddenName2"
        '
        'LblHiddenName1
        '
        Me.LblHiddenName1.AutoSize = True
        Me.LblHiddenName1.Location = New System.Drawing.Point(41, 37)
        Me.LblHiddenName1.Name = "LblHiddenName1"
        Me.LblHiddenName1.Size = New System.Drawing.Size(110, 17)
        Me.LblHiddenName1.TabIndex = 20
        Me.LblHiddenName1.Text = "LblHiddenName1"
        '
        'GrpAgent
        '
        Me.GrpAgent.Controls.Add(Me.CmbAgentCode)
        Me.GrpAgent.Controls.Add(Me.LblAgentCode)
        Me.GrpAgent.Location = New System.Drawing.Point(3, 475)
        Me.GrpAgent.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.GrpAgent.Name = "GrpAgent"
        Me.GrpAgent.Size = New System.Drawing.Size(714, 76)
        Me.GrpAgent.TabIndex = 27
        Me.GrpAgent.Text = "GrpAgent"
        '
        'CmbAgentCode
        '
        Me.CmbAgentCode.Location = New System.Drawing.Point(157, 34)
        Me.CmbAgentCode.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.CmbAgentCode.Name = "CmbAgentCode"
        Me.CmbAgentCode.Properties.Appearance.BackColor = System.Drawing.Color.White
        Me.CmbAgentCode.Properties.Appearance.Options.UseBackColor = True
        Me.CmbAgentCode.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo), New DevExpress.XtraEditors.Controls.EditorButton(), New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Clear)})
        Me.CmbAgentCode.Properties.DropDownRows = 8
        Me.CmbAgentCode.Properties.ExportMode = DevExpress.XtraEditors.Repository.ExportMode.DisplayText
        Me.CmbAgentCode.Properties.HotTrackItems = False
        Me.CmbAgentCode.Properties.MaxLength = 2
        Me.CmbAgentCode.Properties.NullText = ""
        Me.CmbAgentCode.Properties.SearchMode = DevExpress.XtraEditors.Controls.SearchMode.OnlyInPopup
        Me.CmbAgentCode.Properties.ShowDropDown = DevExpress.XtraEditors.Controls.ShowDropDown.SingleClick
        Me.CmbAgentCode.Properties.TextEditStyle = DevExpress.XtraEditors.Controls.TextEditStyles.Standard
        Me.CmbAgentCode.Size = New System.Drawing.Size(175, 22)
        Me.CmbAgentCode.TabIndex = 18
        '
        'LblAgentCode
        '
        Me.LblAgentCode.AutoSize = True
        Me.LblAgentCode.Location = New System.Drawing.Point(41, 37)
        Me.LblAgentCode.Name = "LblAgentCode"
        Me.LblAgentCode.Size = New System.Drawing.Size(93, 17)
        Me.LblAgentCode.TabIndex = 20
        Me.LblAgentCode.Text = "LblAgentCode"
        '
        'PageFundInfo_2
        '
        Me.PageFundInfo_2.Controls.Add(Me.grpFundInformation2)
        Me.PageFundInfo_2.DescriptionText = "Str_DescText"
        Me.PageFundInfo_2.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.PageFundInfo_2.Name = "PageFundInfo_2"
        Me.PageFundInfo_2.Size = New System.Drawing.Size(768, 568)
        Me.PageFundInfo_2.Text = "PageFundInfo_2"
        '
        'grpFundInformation2
        '
        Me.grpFundInformation2.Controls.Add(Me.XtraScrollableControl1)
        Me.grpFundInformation2.Dock = System.Windows.Forms.DockStyle.Fill
        Me.grpFundInformation2.Location = New System.Drawing.Point(0, 0)
        Me.grpFundInformation2.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.grpFundInformation2.Name = "grpFundInformation2"
        Me.grpFundInformation2.Size = New System.Drawing.Size(768, 568)
        Me.grpFundInformation2.TabIndex = 118
        Me.grpFundInformation2.Text = "grpFundInformation2"
        '
        'XtraScrollableControl1
        '
        Me.XtraScrollableControl1.Controls.Add(Me.CmbBaseFund)
        Me.XtraScrollableControl1.Controls.Add(Me.LblBaseFund)
        Me.XtraScrollableControl1.Controls.Add(Me.CmbWithdrawalFlag)
        Me.XtraScrollableControl1.Controls.Add(Me.LblWithdrawalFlag)
        Me.XtraScrollableControl1.Controls.Add(Me.TxtEmail2)
        Me.XtraScrollableControl1.Controls.Add(Me.LabelEmail2)
        Me.XtraScrollableControl1.Controls.Add(Me.CmbBndTranMethod)
        Me.XtraScrollableControl1.Controls.Add(Me.LblBndTranMethod)
        Me.XtraScrollableControl1.Controls.Add(Me.cmbAmortMethod)
        Me.XtraScrollableControl1.Controls.Add(Me.lblAmortMethod)
        Me.XtraScrollableControl1.Controls.Add(Me.CmbExchgGnL)
        Me.XtraScrollableControl1.Controls.Add(Me.LabelExchgGnL)
        Me.XtraScrollableControl1.Controls.Add(Me.LblGSTExpFlag)
        Me.XtraScrollableControl1.Controls.Add(Me.CmbGSTExpFlag)
        Me.XtraScrollableControl1.Controls.Add(Me.txtRiskFactor)
        Me.XtraScrollableControl1.Controls.Add(Me.lblRiskFactor)
        Me.XtraScrollableControl1.Controls.Add(Me.cmbSkipAmortAccre)
        Me.XtraScrollableControl1.Controls.Add(Me.lblSkipAmortAccre)
        Me.XtraScrollableControl1.Controls.Add(Me.LblMaxPriceFall)
        Me.XtraScrollableControl1.Controls.Add(Me.LblMaxPriceRise)
        Me.XtraScrollableControl1.Controls.Add(Me.txtMaxPriceFall)
        Me.XtraScrollableControl1.Controls.Add(Me.txtMaxPriceRise)
        Me.XtraScrollableControl1.Controls.Add(Me.LblExpFlag)
        Me.XtraScrollableControl1.Controls.Add(Me.CmbExpFlag)
        Me.XtraScrollableControl1.Controls.Add(Me.LblPricingCurrency)
        Me.XtraScrollableControl1.Controls.Add(Me.CmbPricingCur)
        Me.XtraScrollableControl1.Controls.Add(Me.LblUPMultiClassType)
        Me.XtraScrollableControl1.Controls.Add(Me.cmbUPMultiClassType)
        Me.XtraScrollableControl1.Controls.Add(Me.dtInitOfferPeriod)
        Me.XtraScrollableControl1.Controls.Add(Me.LblInitialOfferPrice)
        Me.XtraScrollableControl1.Controls.Add(Me.LblEndInitialOffer)
        Me.XtraScrollableControl1.Controls.Add(Me.txtInitOfferPrice)
        Me.XtraScrollableControl1.Controls.Add(Me.LblUPCapSettLeg)
        Me.XtraScrollableControl1.Controls.Add(Me.txtUPCapSettLef)
        Me.XtraScrollableControl1.Controls.Add(Me.txtBondInternalLimit)
        Me.XtraScrollableControl1.Controls.Add(Me.LblBndIntLimit)
        Me.XtraScrollableControl1.Controls.Add(Me.txtIndexBenchMark)
        Me.XtraScrollableControl1.Controls.Add(Me.CmbUTFlag)
        Me.XtraScrollableControl1.Controls.Add(Me.CmbForeignFlag)
        Me.XtraScrollableControl1.Controls.Add(Me.CmbSpecialValuation)
        Me.XtraScrollableControl1.Controls.Add(Me.LblIndexBenchMarkPerc)
        Me.XtraScrollableControl1.Controls.Add(Me.LblUTFlag)
        Me.XtraScrollableControl1.Controls.Add(Me.LblForeignFlag)
        Me.XtraScrollableControl1.Controls.Add(Me.LblSpecialValuation)
        Me.XtraScrollableControl1.Controls.Add(Me.LblInactiveDate)
        Me.XtraScrollableControl1.Controls.Add(Me.dtInactiveDate)
        Me.XtraScrollableControl1.Controls.Add(Me.CmbFWDValuMethod)
        Me.XtraScrollableControl1.Controls.Add(Me.LblFWDValuMethod)
        Me.XtraScrollableControl1.Controls.Add(Me.CmbEQTProcess)
        Me.XtraScrollableControl1.Controls.Add(Me.LblEQTProcess)
        Me.XtraScrollableControl1.Controls.Add(Me.CmbFundCycle)
        Me.XtraScrollableControl1.Controls.Add(Me.CmbIndexBenchMark)
        Me.XtraScrollableControl1.Controls.Add(Me.CmbBondProcess)
        Me.XtraScrollableControl1.Controls.Add(Me.CmbBondMonitorFlag)
        Me.XtraScrollableControl1.Controls.Add(Me.CmbEquityMonitorFlag)
        Me.XtraScrollableControl1.Controls.Add(Me.dtNormalFinancialYearEnd)
        Me.XtraScrollableControl1.Controls.Add(Me.dtFinanceYearEnd)
        Me.XtraScrollableControl1.Controls.Add(Me.LblIndexBenchMark)
        Me.XtraScrollableControl1.Controls.Add(Me.LblBndProcess)
        Me.XtraScrollableControl1.Controls.Add(Me.LblFundCycle)
        Me.XtraScrollableControl1.Controls.Add(Me.LblBndMonitorFlag)
        Me.XtraScrollableControl1.Controls.Add(Me.LblNomineeFYEnd)
        Me.XtraScrollableControl1.Controls.Add(Me.LblEqtMonitorFlag)
        Me.XtraScrollableControl1.Controls.Add(Me.LblFYEnd)
        Me.XtraScrollableControl1.Controls.Add(Me.LblDEVSource)
        Me.XtraScrollableControl1.Controls.Add(Me.CmbDEVSource)
        Me.XtraScrollableControl1.Controls.Add(Me.CmbValuationMethod)
        Me.XtraScrollableControl1.Controls.Add(Me.LblExtBankAccNo)
        Me.XtraScrollableControl1.Controls.Add(Me.txtExternalBankAccNo)
        Me.XtraScrollableControl1.Controls.Add(Me.CmbIslamicFund)
        Me.XtraScrollableControl1.Controls.Add(Me.CmbStampDutyFlag)
        Me.XtraScrollableControl1.Controls.Add(Me.txtFundPaidUpCapital)
        Me.XtraScrollableControl1.Controls.Add(Me.dtFinanceYearStart)
        Me.XtraScrollableControl1.Controls.Add(Me.CmbFXSource)
        Me.XtraScrollableControl1.Controls.Add(Me.CmbEQTSource)
        Me.XtraScrollableControl1.Controls.Add(Me.CmbBNDSource)
        Me.XtraScrollableControl1.Controls.Add(Me.LblValuationMethod)
        Me.XtraScrollableControl1.Controls.Add(Me.LblIslamicFund)
        Me.XtraScrollableControl1.Controls.Add(Me.LblSDExempted)
        Me.XtraScrollableControl1.Controls.Add(Me.LblFundPayUpCap)
        Me.XtraScrollableControl1.Controls.Add(Me.LblFYStart)
        Me.XtraScrollableControl1.Controls.Add(Me.LblFXSource)
        Me.XtraScrollableControl1.Controls.Add(Me.LblEqtSource)
        Me.XtraScrollableControl1.Controls.Add(Me.LblBndSource)
        Me.XtraScrollableControl1.Dock = System.Windows.Forms.DockStyle.Fill
        Me.XtraScrollableControl1.Location = New System.Drawing.Point(2, 28)
        Me.XtraScrollableControl1.Margin = New System.Windows.Forms.Padding(3, 2, 3, 2)
        Me.XtraScrollableControl1.Name = "XtraScrollableControl1"
        Me.XtraScrollableControl1.Size = New System.Drawing.Size(764, 538)
        Me.XtraScrollableControl1.TabIndex = 142
        '
        'CmbBaseFund
        '
        Me.CmbBaseFund.Enabled = False
        Me.CmbBaseFund.Location = New System.Drawing.Point(177, 463)
        Me.CmbBaseFund.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.CmbBaseFund.Name = "CmbBaseFund"
        Me.CmbBaseFund.Properties.Appearance.BackColor = System.Drawing.Color.LightGoldenrodYellow
        Me.CmbBaseFund.Properties.Appearance.Options.UseBackColor = True
        EditorButtonImageOptions13.EnableTransparency = False
        Me.CmbBaseFund.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo), New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Glyph, "...", -1, True, True, False, EditorButtonImageOptions13, New DevExpress.Utils.KeyShortcut(System.Windows.Forms.Keys.None), SerializableAppearanceObject61, SerializableAppearanceObject62, SerializableAppearanceObject63, SerializableAppearanceObject64, "", Nothing, Nothing, DevExpress.Utils.ToolTipAnchor.[Default])})
        Me.CmbBaseFund.Properties.Columns.AddRange(New DevExpress.XtraEditors.Controls.LookUpColumnInfo() {New DevExpress.XtraEditors.Controls.LookUpColumnInfo("Name", "Data", 175, DevExpress.Utils.FormatType.None, "", True, DevExpress.Utils.HorzAlignment.[Default], DevExpress.Data.ColumnSortOrder.None, DevExpress.Utils.DefaultBoolean.[Default]), New DevExpress.XtraEditors.Controls.LookUpColumnInfo("Name", "Data", 175, DevExpress.Utils.FormatType.None, "", True, DevExpress.Utils.HorzAlignment.[Default], DevExpress.Data.ColumnSortOrder.None, DevExpress.Utils.DefaultBoolean.[Default]), New DevExpress.XtraEditors.Controls.LookUpColumnInfo("Name", "Data", 175, DevExpress.Utils.FormatType.None, "", True, DevExpress.Utils.HorzAlignment.[Default], DevExpress.Data.ColumnSortOrder.None, DevExpress.Utils.DefaultBoolean.[Default]), New DevExpress.XtraEditors.Controls.LookUpColumnInfo("Name1", "...")})
        Me.CmbBaseFund.Properties.DropDownRows = 8
        Me.CmbBaseFund.Properties.ExportMode = DevExpress.XtraEditors.Repository.ExportMode.DisplayText
        Me.CmbBaseFund.Properties.HotTrackItems = False
        Me.CmbBaseFund.Properties.NullText = ""
        Me.CmbBaseFund.Properties.SearchMode = DevExpress.XtraEditors.Controls.SearchMode.OnlyInPopup
        Me.CmbBaseFund.Properties.ShowDropDown = DevExpress.XtraEditors.Controls.ShowDropDown.SingleClick
        Me.CmbBaseFund.Properties.TextEditStyle = DevExpress.XtraEditors.Controls.TextEditStyles.Standard
        Me.CmbBaseFund.Size = New System.Drawing.Size(175, 22)
        ToolTipTitleItem29.Text = "Fund Code"
        ToolTipItem29.LeftIndent = 6
        ToolTipItem29.Text = "Please select the fund code"
        SuperToolTip8.Items.Add(ToolTipTitleItem29)
        SuperToolTip8.Items.Add(ToolTipItem29)
        Me.CmbBaseFund.SuperTip = SuperToolTip8
        Me.CmbBaseFund.TabIndex = 214
        '
        'LblBaseFund
        '
        Me.LblBaseFund.AutoSize = True
        Me.LblBaseFund.BackColor = System.Drawing.Color.Transparent
        Me.LblBaseFund.Location = New System.Drawing.Point(14, 470)
        Me.LblBaseFund.Name = "LblBaseFund"
        Me.LblBaseFund.Size = New System.Drawing.Size(84, 17)
        Me.LblBaseFund.TabIndex = 212
        Me.LblBaseFund.Text = "LblBaseFund"
        '
        'CmbWithdrawalFlag
        '
        Me.CmbWithdrawalFlag.Location = New System.Drawing.Point(547, 626)
        Me.CmbWithdrawalFlag.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.CmbWithdrawalFlag.Name = "CmbWithdrawalFlag"
        Me.CmbWithdrawalFlag.Properties.Appearance.BackColor = System.Drawing.Color.LightGoldenrodYellow
        Me.CmbWithdrawalFlag.Properties.Appearance.Options.UseBackColor = True
        Me.CmbWithdrawalFlag.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.CmbWithdrawalFlag.Properties.Items.AddRange(New Object() {"0 - Normal", "1 - Full Withdrawal"})
        Me.CmbWithdrawalFlag.Size = New System.Drawing.Size(175, 22)
        Me.CmbWithdrawalFlag.TabIndex = 210
        ConditionValidationRule10.ConditionOperator = DevExpress.XtraEditors.DXErrorProvider.ConditionOperator.IsNotBlank
        ConditionValidationRule10.ErrorText = "This value is not valid"
        Me.dvpPageFundInfo_2.SetValidationRule(Me.CmbWithdrawalFlag, ConditionValidationRule10)
        '
        'LblWithdrawalFlag
        '
        Me.LblWithdrawalFlag.AutoSize = True
        Me.LblWithdrawalFlag.BackColor = System.Drawing.Color.Transparent
        Me.LblWithdrawalFlag.Location = New System.Drawing.Point(384, 630)
        Me.LblWithdrawalFlag.Name = "LblWithdrawalFlag"
        Me.LblWithdrawalFlag.Size = New System.Drawing.Size(117, 17)
        Me.LblWithdrawalFlag.TabIndex = 211
        Me.LblWithdrawalFlag.Text = "LblWithdrawalFlag"
        '
        'TxtEmail2
        '
        Me.TxtEmail2.Location = New System.Drawing.Point(548, 657)
        Me.TxtEmail2.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.TxtEmail2.Name = "TxtEmail2"
        Me.TxtEmail2.Properties.Appearance.BackColor = System.Drawing.Color.White
        Me.TxtEmail2.Properties.Appearance.Options.UseBackColor = True
        Me.TxtEmail2.Properties.MaxLength = 128
        Me.TxtEmail2.Size = New System.Drawing.Size(175, 22)
        Me.TxtEmail2.TabIndex = 199
        '
        'LabelEmail2
        '
        Me.LabelEmail2.AutoSize = True
        Me.LabelEmail2.Location = New System.Drawing.Point(384, 660)
        Me.LabelEmail2.Name = "LabelEmail2"
        Me.LabelEmail2.Size = New System.Drawing.Size(78, 17)
        Me.LabelEmail2.TabIndex = 209
        Me.LabelEmail2.Text = "LabelEmail2"
        '
        'CmbBndTranMethod
        '
        Me.CmbBndTranMethod.Location = New System.Drawing.Point(177, 657)
        Me.CmbBndTranMethod.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.CmbBndTranMethod.Name = "CmbBndTranMethod"
        Me.CmbBndTranMethod.Properties.Appearance.BackColor = System.Drawing.Color.LightGoldenrodYellow
        Me.CmbBndTranMethod.Properties.Appearance.Options.UseBackColor = True
        Me.CmbBndTranMethod.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo), New DevExpress.XtraEditors.Controls.EditorButton(), New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Clear)})
        Me.CmbBndTranMethod.Properties.DropDownRows = 8
        Me.CmbBndTranMethod.Properties.ExportMode = DevExpress.XtraEditors.Repository.ExportMode.DisplayText
        Me.CmbBndTranMethod.Properties.HotTrackItems = False
        Me.CmbBndTranMethod.Properties.MaxLength = 20
        Me.CmbBndTranMethod.Properties.NullText = ""
        Me.CmbBndTranMethod.Properties.SearchMode = DevExpress.XtraEditors.Controls.SearchMode.OnlyInPopup
        Me.CmbBndTranMethod.Properties.ShowDropDown = DevExpress.XtraEditors.Controls.ShowDropDown.SingleClick
        Me.CmbBndTranMethod.Properties.TextEditStyle = DevExpress.XtraEditors.Controls.TextEditStyles.Standard
        Me.CmbBndTranMethod.Size = New System.Drawing.Size(175, 22)
        Me.CmbBndTranMethod.TabIndex = 194
        ConditionValidationRule11.ConditionOperator = DevExpress.XtraEditors.DXErrorProvider.ConditionOperator.IsNotBlank
        ConditionValidationRule11.ErrorText = "This value is not valid"
        Me.dvpPageFundInfo_2.SetValidationRule(Me.CmbBndTranMethod, ConditionValidationRule11)
        '
        'LblBndTranMethod
        '
        Me.LblBndTranMethod.AutoSize = True
        Me.LblBndTranMethod.BackColor = System.Drawing.Color.Transparent
        Me.LblBndTranMethod.Location = New System.Drawing.Point(14, 660)
        Me.LblBndTranMethod.Name = "LblBndTranMethod"
        Me.LblBndTranMethod.Size = New System.Drawing.Size(123, 17)
        Me.LblBndTranMethod.TabIndex = 208
        Me.LblBndTranMethod.Text = "LblBndTranMethod"
        '
        'cmbAmortMethod
        '
        Me.cmbAmortMethod.Location = New System.Drawing.Point(548, 497)
        Me.cmbAmortMethod.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.cmbAmortMethod.Name = "cmbAmortMethod"
        Me.cmbAmortMethod.Properties.Appearance.BackColor = System.Drawing.Color.LightGoldenrodYellow
        Me.cmbAmortMethod.Properties.Appearance.Options.UseBackColor = True
        Me.cmbAmortMethod.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.cmbAmortMethod.Properties.Items.AddRange(New Object() {"0 - YTM", "1 - Straight Line (Obsolete)", "2 - Smooth YTM", "3 - Full Smooth YTM", "4 - XIRR"})
        Me.cmbAmortMethod.Size = New System.Drawing.Size(175, 22)
        Me.cmbAmortMethod.TabIndex = 195
        ConditionValidationRule12.ConditionOperator = DevExpress.XtraEditors.DXErrorProvider.ConditionOperator.IsNotBlank
        ConditionValidationRule12.ErrorText = "This value is not valid"
        Me.dvpPageFundInfo_2.SetValidationRule(Me.cmbAmortMethod, ConditionValidationRule12)
        '
        'lblAmortMethod
        '
        Me.lblAmortMethod.AutoSize = True
        Me.lblAmortMethod.BackColor = System.Drawing.Color.Transparent
        Me.lblAmortMethod.Location = New System.Drawing.Point(384, 500)
        Me.lblAmortMethod.Name = "lblAmortMethod"
        Me.lblAmortMethod.Size = New System.Drawing.Size(104, 17)
        Me.lblAmortMethod.TabIndex = 207
        Me.lblAmortMethod.Text = "lblAmortMethod"
        '
        'CmbExchgGnL
        '
        Me.CmbExchgGnL.Location = New System.Drawing.Point(548, 593)
        Me.CmbExchgGnL.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.CmbExchgGnL.Name = "CmbExchgGnL"
        Me.CmbExchgGnL.Properties.Appearance.BackColor = System.Drawing.Color.LightGoldenrodYellow
        Me.CmbExchgGnL.Properties.Appearance.Options.UseBackColor = True
        Me.CmbExchgGnL.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.CmbExchgGnL.Properties.Items.AddRange(New Object() {"0 - Include Exchange Gains and Losses", "1 - Exclude Exchange Gains and Losses"})
        Me.CmbExchgGnL.Size = New System.Drawing.Size(175, 22)
        Me.CmbExchgGnL.TabIndex = 198
        ConditionValidationRule13.ConditionOperator = DevExpress.XtraEditors.DXErrorProvider.ConditionOperator.IsNotBlank
        ConditionValidationRule13.ErrorText = "This value is not valid"
        Me.dvpPageFundInfo_2.SetValidationRule(Me.CmbExchgGnL, ConditionValidationRule13)
        '
        'LabelExchgGnL
        '
        Me.LabelExchgGnL.AutoSize = True
        Me.LabelExchgGnL.BackColor = System.Drawing.Color.Transparent
        Me.LabelExchgGnL.Location = New System.Drawing.Point(384, 596)
        Me.LabelExchgGnL.Name = "LabelExchgGnL"
        Me.LabelExchgGnL.Size = New System.Drawing.Size(102, 17)
        Me.LabelExchgGnL.TabIndex = 206
        Me.LabelExchgGnL.Text = "LabelExchgGnL"
        '
        'LblGSTExpFlag
        '
        Me.LblGSTExpFlag.AutoSize = True
        Me.LblGSTExpFlag.BackColor = System.Drawing.Color.Transparent
        Me.LblGSTExpFlag.Location = New System.Drawing.Point(14, 564)
        Me.LblGSTExpFlag.Name = "LblGSTExpFlag"
        Me.LblGSTExpFlag.Size = New System.Drawing.Size(98, 17)
        Me.LblGSTExpFlag.TabIndex = 205
        Me.LblGSTExpFlag.Text = "LblGSTExpFlag"
        '
        'CmbGSTExpFlag
        '
        Me.CmbGSTExpFlag.Location = New System.Drawing.Point(177, 561)
        Me.CmbGSTExpFlag.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.CmbGSTExpFlag.Name = "CmbGSTExpFlag"
        Me.CmbGSTExpFlag.Properties.Appearance.BackColor = System.Drawing.Color.LightGoldenrodYellow
        Me.CmbGSTExpFlag.Properties.Appearance.Options.UseBackColor = True
        Me.CmbGSTExpFlag.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.CmbGSTExpFlag.Properties.Items.AddRange(New Object() {"0", "1"})
        Me.CmbGSTExpFlag.Size = New System.Drawing.Size(175, 22)
        Me.CmbGSTExpFlag.TabIndex = 191
        ConditionValidationRule14.ConditionOperator = DevExpress.XtraEditors.DXErrorProvider.ConditionOperator.IsNotBlank
        ConditionValidationRule14.ErrorText = "This value is not valid"
        Me.dvpPageFundInfo_2.SetValidationRule(Me.CmbGSTExpFlag, ConditionValidationRule14)
        '
        'txtRiskFactor
        '
        Me.txtRiskFactor.Location = New System.Drawing.Point(548, 561)
        Me.txtRiskFactor.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.txtRiskFactor.Name = "txtRiskFactor"
        Me.txtRiskFactor.Properties.Appearance.BackColor = System.Drawing.Color.LightGoldenrodYellow
        Me.txtRiskFactor.Properties.Appearance.Options.UseBackColor = True
        Me.txtRiskFactor.Properties.Mask.MaskType = DevExpress.XtraEditors.Mask.MaskType.Numeric
        Me.txtRiskFactor.Properties.MaxLength = 15
        Me.txtRiskFactor.Size = New System.Drawing.Size(175, 22)
        Me.txtRiskFactor.TabIndex = 197
        ConditionValidationRule15.ConditionOperator = DevExpress.XtraEditors.DXErrorProvider.ConditionOperator.IsNotBlank
        ConditionValidationRule15.ErrorText = "This value is not valid"
        Me.dvpPageFundInfo_2.SetValidationRule(Me.txtRiskFactor, ConditionValidationRule15)
        '
        'lblRiskFactor
        '
        Me.lblRiskFactor.AutoSize = True
        Me.lblRiskFactor.BackColor = System.Drawing.Color.Transparent
        Me.lblRiskFactor.Location = New System.Drawing.Point(384, 565)
        Me.lblRiskFactor.Name = "lblRiskFactor"
        Me.lblRiskFactor.Size = New System.Drawing.Size(83, 17)
        Me.lblRiskFactor.TabIndex = 204
        Me.lblRiskFactor.Text = "lblRiskFactor"
        '
        'cmbSkipAmortAccre
        '
        Me.cmbSkipAmortAccre.Location = New System.Drawing.Point(548, 529)
        Me.cmbSkipAmortAccre.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.cmbSkipAmortAccre.Name = "cmbSkipAmortAccre"
        Me.cmbSkipAmortAccre.Properties.Appearance.BackColor = System.Drawing.Color.LightGoldenrodYellow
        Me.cmbSkipAmortAccre.Properties.Appearance.Options.UseBackColor = True
        Me.cmbSkipAmortAccre.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.cmbSkipAmortAccre.Properties.Items.AddRange(New Object() {"0 - Not Applicable", "1 - Saturday Valuation"})
        Me.cmbSkipAmortAccre.Size = New System.Drawing.Size(175, 22)
        Me.cmbSkipAmortAccre.TabIndex = 196
        CType(Me.txtWebsite.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtEmail.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtPostalCode.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.CmbCity.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.CmbState.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.CmbCountry.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtAddress.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtContactPerson.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        Me.GrpConfidentialInfo.ResumeLayout(False)
        Me.GrpConfidentialInfo.PerformLayout()
        CType(Me.txtHiddenAddress3.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtHiddenAddress2.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtHiddenAddress1.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtHiddenName2.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtHiddenName1.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        Me.GrpAgent.ResumeLayout(False)
        Me.GrpAgent.PerformLayout()
        CType(Me.CmbAgentCode.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        Me.PageFundInfo_2.ResumeLayout(False)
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
        Me.ResumeLayout(False)

    End Sub

End Class
