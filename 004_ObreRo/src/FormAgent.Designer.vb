Partial Class FormAgent
    Inherits DevExpress.XtraEditors.XtraForm

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()>
    Private Sub InitializeComponent()
        Me.components = New System.ComponentModel.Container()
        Dim ConditionValidationRule1 As DevExpress.XtraEditors.DXErrorProvider.ConditionValidationRule = New DevExpress.XtraEditors.DXErrorProvider.ConditionValidationRule()
        Dim ConditionValidationRule2 As DevExpress.XtraEditors.DXErrorProvider.ConditionValidationRule = New DevExpress.XtraEditors.DXErrorProvider.ConditionValidationRule()
        Dim ConditionValidationRule3 As DevExpress.XtraEditors.DXErrorProvider.ConditionValidationRule = New DevExpress.XtraEditors.DXErrorProvider.ConditionValidationRule()
        Dim ConditionValidationRule4 As DevExpress.XtraEditors.DXErrorProvider.ConditionValidationRule = New DevExpress.XtraEditors.DXErrorProvider.ConditionValidationRule()
        Dim ConditionValidationRule5 As DevExpress.XtraEditors.DXErrorProvider.ConditionValidationRule = New DevExpress.XtraEditors.DXErrorProvider.ConditionValidationRule()
        Dim ConditionValidationRule6 As DevExpress.XtraEditors.DXErrorProvider.ConditionValidationRule = New DevExpress.XtraEditors.DXErrorProvider.ConditionValidationRule()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(FormAgent))
        Dim SuperToolTip1 As DevExpress.Utils.SuperToolTip = New DevExpress.Utils.SuperToolTip()
        Dim ToolTipTitleItem1 As DevExpress.Utils.ToolTipTitleItem = New DevExpress.Utils.ToolTipTitleItem()
        Dim ToolTipItem1 As DevExpress.Utils.ToolTipItem = New DevExpress.Utils.ToolTipItem()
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
        Dim ConditionValidationRule19 As DevExpress.XtraEditors.DXErrorProvider.ConditionValidationRule = New DevExpress.XtraEditors.DXErrorProvider.ConditionValidationRule()
        Dim ConditionValidationRule20 As DevExpress.XtraEditors.DXErrorProvider.ConditionValidationRule = New DevExpress.XtraEditors.DXErrorProvider.ConditionValidationRule()
        Dim ConditionValidationRule21 As DevExpress.XtraEditors.DXErrorProvider.ConditionValidationRule = New DevExpress.XtraEditors.DXErrorProvider.ConditionValidationRule()
        Dim ConditionValidationRule22 As DevExpress.XtraEditors.DXErrorProvider.ConditionValidationRule = New DevExpress.XtraEditors.DXErrorProvider.ConditionValidationRule()
        Dim ConditionValidationRule23 As DevExpress.XtraEditors.DXErrorProvider.ConditionValidationRule = New DevExpress.XtraEditors.DXErrorProvider.ConditionValidationRule()
        Me.chkUpAgtCode = New DevExpress.XtraEditors.CheckEdit()
        Me.LblFXSource = New DevExpress.XtraEditors.LabelControl()
        Me.CmbCompanyID = New FendarenControls.FendarenLookUpEdit()
        Me.LblCompanyID = New DevExpress.XtraEditors.LabelControl()
        Me.cmbSubAgentType = New FendarenControls.FendarenLookUpEdit()
        Me.LblSubAgentType = New DevExpress.XtraEditors.LabelControl()
        Me.TxtCrSettLag = New DevExpress.XtraEditors.TextEdit()
        Me.LblCrSettLag = New DevExpress.XtraEditors.LabelControl()
        Me.CmbAgencyCode = New FendarenControls.FendarenLookUpEdit()
        Me.TxtIncorNo = New DevExpress.XtraEditors.TextEdit()
        Me.LblIncNo = New DevExpress.XtraEditors.LabelControl()
        Me.ChkMailAddress = New DevExpress.XtraEditors.CheckEdit()
        Me.CmbBankAccount1 = New FendarenControls.FendarenLookUpEdit()
        Me.TxtSecEmail = New DevExpress.XtraEditors.TextEdit()
        Me.TxtSecMobile = New DevExpress.XtraEditors.TextEdit()
        Me.TxtSecTel = New DevExpress.XtraEditors.TextEdit()
        Me.TxtSecIC = New DevExpress.XtraEditors.TextEdit()
        Me.TxtSecDesignation = New DevExpress.XtraEditors.TextEdit()
        Me.TxtSecConPerson = New DevExpress.XtraEditors.TextEdit()
        Me.TxtDesignation = New DevExpress.XtraEditors.TextEdit()
        Me.gcAgentDetails = New DevExpress.XtraEditors.GroupControl()
        Me.BtnSave = New DevExpress.XtraEditors.SimpleButton()
        Me.cmbFXSource = New DevExpress.XtraEditors.ComboBoxEdit()
        Me.TxtConPerson = New DevExpress.XtraEditors.TextEdit()
        Me.LblBankAccNo2 = New DevExpress.XtraEditors.LabelControl()
        Me.LblSecEmail = New DevExpress.XtraEditors.LabelControl()
        Me.LblSecMobile = New DevExpress.XtraEditors.LabelControl()
        Me.LblSecTel = New DevExpress.XtraEditors.LabelControl()
        Me.LblSecICNo = New DevExpress.XtraEditors.LabelControl()
        Me.LblSecDesignation = New DevExpress.XtraEditors.LabelControl()
        Me.LblSecContactPerson = New DevExpress.XtraEditors.LabelControl()
        Me.LblDesignation = New DevExpress.XtraEditors.LabelControl()
        Me.LblContactPerson = New DevExpress.XtraEditors.LabelControl()
        Me.TxtMailAddress = New DevExpress.XtraEditors.TextEdit()
        Me.LblMailAddress = New DevExpress.XtraEditors.LabelControl()
        Me.LblGSTRegNo = New DevExpress.XtraEditors.LabelControl()
        Me.TxtGSTNumber = New DevExpress.XtraEditors.TextEdit()
        Me.LblGSTRegDate = New DevExpress.XtraEditors.LabelControl()
        Me.DtGSTRegDate = New DevExpress.XtraEditors.DateEdit()
        Me.LblAgentType = New DevExpress.XtraEditors.LabelControl()
        Me.cmbAgentType = New FendarenControls.FendarenLookUpEdit()
        Me.ChkTrailerFlag = New DevExpress.XtraEditors.CheckEdit()
        Me.LblTrailerFlag = New DevExpress.XtraEditors.LabelControl()
        Me.LblFIMMNo = New DevExpress.XtraEditors.LabelControl()
        Me.TxtFMUTM = New DevExpress.XtraEditors.TextEdit()
        Me.LblBankAccNo1 = New DevExpress.XtraEditors.LabelControl()
        Me.CmbBankAccount = New FendarenControls.FendarenLookUpEdit()
        Me.LblUpline = New DevExpress.XtraEditors.LabelControl()
        Me.CmbUpline = New FendarenControls.FendarenLookUpEdit()
        Me.LblRank = New DevExpress.XtraEditors.LabelControl()
        Me.LBLRecruiter = New DevExpress.XtraEditors.LabelControl()
        Me.CmbRecruiter = New FendarenControls.FendarenLookUpEdit()
        Me.LblICNo = New DevExpress.XtraEditors.LabelControl()
        Me.TxtIC = New DevExpress.XtraEditors.TextEdit()
        Me.TxtEmail = New DevExpress.XtraEditors.TextEdit()
        Me.LblEmail = New DevExpress.XtraEditors.LabelControl()
        Me.LblMobile = New DevExpress.XtraEditors.LabelControl()
        Me.TxtMobile = New DevExpress.XtraEditors.TextEdit()
        Me.LblTel = New DevExpress.XtraEditors.LabelControl()
        Me.TxtTel = New DevExpress.XtraEditors.TextEdit()
        Me.LblAddress = New DevExpress.XtraEditors.LabelControl()
        Me.TxtAddress = New DevExpress.XtraEditors.TextEdit()
        Me.LblStatus = New DevExpress.XtraEditors.LabelControl()
        Me.CmbStatus = New DevExpress.XtraEditors.ComboBoxEdit()
        Me.LblStartDate = New DevExpress.XtraEditors.LabelControl()
        Me.dtStartDate = New DevExpress.XtraEditors.DateEdit()
        Me.LblFIMMRenewDate = New DevExpress.XtraEditors.LabelControl()
        Me.dtRenewDate = New DevExpress.XtraEditors.DateEdit()
        Me.LblFIMMRegDate = New DevExpress.XtraEditors.LabelControl()
        Me.dtRegDate = New DevExpress.XtraEditors.DateEdit()
        Me.LblAgentComCat = New DevExpress.XtraEditors.LabelControl()
        Me.CmbAgentCom = New FendarenControls.FendarenLookUpEdit()
        Me.LblAgencyCode = New DevExpress.XtraEditors.LabelControl()
        Me.TxtCode = New DevExpress.XtraEditors.TextEdit()
        Me.LblCode = New DevExpress.XtraEditors.LabelControl()
        Me.LblAgentName = New DevExpress.XtraEditors.LabelControl()
        Me.TxtAgentName = New DevExpress.XtraEditors.TextEdit()
        Me.PcHeader = New DevExpress.XtraEditors.PanelControl()
        Me.PicHeader = New DevExpress.XtraEditors.PictureEdit()
        Me.LblTitle = New DevExpress.XtraEditors.LabelControl()
        Me.dvpData = New DevExpress.XtraEditors.DXErrorProvider.DXValidationProvider(Me.components)
        Me.cmbRank = New FendarenControls.FendarenLookUpEdit()
        CType(Me.chkUpAgtCode.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.CmbCompanyID.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.cmbSubAgentType.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TxtCrSettLag.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.CmbAgencyCode.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TxtIncorNo.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.ChkMailAddress.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.CmbBankAccount1.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TxtSecEmail.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TxtSecMobile.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TxtSecTel.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TxtSecIC.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TxtSecDesignation.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TxtSecConPerson.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TxtDesignation.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.gcAgentDetails, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.gcAgentDetails.SuspendLayout()
        CType(Me.cmbFXSource.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TxtConPerson.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TxtMailAddress.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TxtGSTNumber.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.DtGSTRegDate.Properties.CalendarTimeProperties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.DtGSTRegDate.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.cmbAgentType.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.ChkTrailerFlag.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TxtFMUTM.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.CmbBankAccount.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.CmbUpline.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.CmbRecruiter.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TxtIC.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TxtEmail.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TxtMobile.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TxtTel.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TxtAddress.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.CmbStatus.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.dtStartDate.Properties.CalendarTimeProperties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.dtStartDate.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.dtRenewDate.Properties.CalendarTimeProperties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.dtRenewDate.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.dtRegDate.Properties.CalendarTimeProperties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.dtRegDate.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.CmbAgentCom.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TxtCode.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TxtAgentName.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PcHeader, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.PcHeader.SuspendLayout()
        CType(Me.PicHeader.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.dvpData, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.cmbRank.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'chkUpAgtCode
        '
        Me.chkUpAgtCode.Location = New System.Drawing.Point(388, 488)
        Me.chkUpAgtCode.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.chkUpAgtCode.Name = "chkUpAgtCode"
        Me.chkUpAgtCode.Properties.AutoWidth = True
        Me.chkUpAgtCode.Properties.Caption = "Set Current Agent"
        Me.chkUpAgtCode.Size = New System.Drawing.Size(127, 21)
        Me.chkUpAgtCode.TabIndex = 19
        ConditionValidationRule1.ConditionOperator = DevExpress.XtraEditors.DXErrorProvider.ConditionOperator.IsNotBlank
        ConditionValidationRule1.ErrorText = "This value is not valid"
        Me.dvpData.SetValidationRule(Me.chkUpAgtCode, ConditionValidationRule1)
        '
        'LblFXSource
        '
        Me.LblFXSource.Location = New System.Drawing.Point(542, 490)
        Me.LblFXSource.Margin = New System.Windows.Forms.Padding(3, 2, 3, 2)
        Me.LblFXSource.Name = "LblFXSource"
        Me.LblFXSource.Size = New System.Drawing.Size(64, 16)
        Me.LblFXSource.TabIndex = 121
        Me.LblFXSource.Text = "FX Source:"
        '
        'CmbCompanyID
        '
        Me.CmbCompanyID.Location = New System.Drawing.Point(207, 347)
        Me.CmbCompanyID.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.CmbCompanyID.Name = "CmbCompanyID"
        Me.CmbCompanyID.Properties.Appearance.BackColor = System.Drawing.Color.LightGoldenrodYellow
        Me.CmbCompanyID.Properties.Appearance.Options.UseBackColor = True
        Me.CmbCompanyID.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo), New DevExpress.XtraEditors.Controls.EditorButton()})
        Me.CmbCompanyID.Properties.DropDownRows = 8
        Me.CmbCompanyID.Properties.ExportMode = DevExpress.XtraEditors.Repository.ExportMode.DisplayText
        Me.CmbCompanyID.Properties.HotTrackItems = False
        Me.CmbCompanyID.Properties.NullText = ""
        Me.CmbCompanyID.Properties.PopupWidth = 408
        Me.CmbCompanyID.Properties.SearchMode = DevExpress.XtraEditors.Controls.SearchMode.OnlyInPopup
        Me.CmbCompanyID.Properties.ShowDropDown = DevExpress.XtraEditors.Controls.ShowDropDown.Never
        Me.CmbCompanyID.Properties.TextEditStyle = DevExpress.XtraEditors.Controls.TextEditStyles.Standard
        Me.CmbCompanyID.Size = New System.Drawing.Size(175, 22)
        Me.CmbCompanyID.TabIndex = 40
        ConditionValidationRule2.ConditionOperator = DevExpress.XtraEditors.DXErrorProvider.ConditionOperator.IsNotBlank
        ConditionValidationRule2.ErrorText = "This value is not valid"
        Me.dvpData.SetValidationRule(Me.CmbCompanyID, ConditionValidationRule2)
        '
        'LblCompanyID
        '
        Me.LblCompanyID.Location = New System.Drawing.Point(51, 350)
        Me.LblCompanyID.Margin = New System.Windows.Forms.Padding(3, 2, 3, 2)
        Me.LblCompanyID.Name = "LblCompanyID"
        Me.LblCompanyID.Size = New System.Drawing.Size(74, 16)
        Me.LblCompanyID.TabIndex = 87
        Me.LblCompanyID.Text = "Company ID:"
        '
        'cmbSubAgentType
        '
        Me.cmbSubAgentType.Location = New System.Drawing.Point(207, 179)
        Me.cmbSubAgentType.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.cmbSubAgentType.Name = "cmbSubAgentType"
        Me.cmbSubAgentType.Properties.Appearance.BackColor = System.Drawing.Color.LightGoldenrodYellow
        Me.cmbSubAgentType.Properties.Appearance.Options.UseBackColor = True
        Me.cmbSubAgentType.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo), New DevExpress.XtraEditors.Controls.EditorButton(), New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Plus)})
        Me.cmbSubAgentType.Properties.DropDownRows = 8
        Me.cmbSubAgentType.Properties.ExportMode = DevExpress.XtraEditors.Repository.ExportMode.DisplayText
        Me.cmbSubAgentType.Properties.HotTrackItems = False
        Me.cmbSubAgentType.Properties.NullText = ""
        Me.cmbSubAgentType.Properties.PopupWidth = 408
        Me.cmbSubAgentType.Properties.SearchMode = DevExpress.XtraEditors.Controls.SearchMode.OnlyInPopup
        Me.cmbSubAgentType.Properties.ShowDropDown = DevExpress.XtraEditors.Controls.ShowDropDown.Never
        Me.cmbSubAgentType.Properties.TextEditStyle = DevExpress.XtraEditors.Controls.TextEditStyles.Standard
        Me.cmbSubAgentType.Size = New System.Drawing.Size(175, 22)
        Me.cmbSubAgentType.TabIndex = 6
        ConditionValidationRule3.ConditionOperator = DevExpress.XtraEditors.DXErrorProvider.ConditionOperator.IsNotBlank
        ConditionValidationRule3.ErrorText = "This value is not valid"
        Me.dvpData.SetValidationRule(Me.cmbSubAgentType, ConditionValidationRule3)
        '
        'LblSubAgentType
        '
        Me.LblSubAgentType.Location = New System.Drawing.Point(51, 182)
        Me.LblSubAgentType.Margin = New System.Windows.Forms.Padding(3, 2, 3, 2)
        Me.LblSubAgentType.Name = "LblSubAgentType"
        Me.LblSubAgentType.Size = New System.Drawing.Size(96, 16)
        Me.LblSubAgentType.TabIndex = 85
        Me.LblSubAgentType.Text = "Sub Agent Type:"
        '
        'TxtCrSettLag
        '
        Me.TxtCrSettLag.Location = New System.Drawing.Point(700, 459)
        Me.TxtCrSettLag.Margin = New System.Windows.Forms.Padding(3, 2, 3, 2)
        Me.TxtCrSettLag.Name = "TxtCrSettLag"
        Me.TxtCrSettLag.Properties.Appearance.BackColor = System.Drawing.Color.LightGoldenrodYellow
        Me.TxtCrSettLag.Properties.Appearance.Options.UseBackColor = True
        Me.TxtCrSettLag.Size = New System.Drawing.Size(125, 22)
        Me.TxtCrSettLag.TabIndex = 39
        ConditionValidationRule4.ConditionOperator = DevExpress.XtraEditors.DXErrorProvider.ConditionOperator.IsNotBlank
        ConditionValidationRule4.ErrorText = "This value is not valid"
        Me.dvpData.SetValidationRule(Me.TxtCrSettLag, ConditionValidationRule4)
        '
        'LblCrSettLag
        '
        Me.LblCrSettLag.Location = New System.Drawing.Point(542, 462)
        Me.LblCrSettLag.Margin = New System.Windows.Forms.Padding(3, 2, 3, 2)
        Me.LblCrSettLag.Name = "LblCrSettLag"
        Me.LblCrSettLag.Size = New System.Drawing.Size(143, 16)
        Me.LblCrSettLag.TabIndex = 83
        Me.LblCrSettLag.Text = "Creation Settlement Lag:"
        '
        'CmbAgencyCode
        '
        Me.CmbAgencyCode.Location = New System.Drawing.Point(207, 95)
        Me.CmbAgencyCode.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.CmbAgencyCode.Name = "CmbAgencyCode"
        Me.CmbAgencyCode.Properties.Appearance.BackColor = System.Drawing.Color.LightGoldenrodYellow
        Me.CmbAgencyCode.Properties.Appearance.Options.UseBackColor = True
        Me.CmbAgencyCode.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo), New DevExpress.XtraEditors.Controls.EditorButton(), New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Plus)})
        Me.CmbAgencyCode.Properties.DropDownRows = 8
        Me.CmbAgencyCode.Properties.ExportMode = DevExpress.XtraEditors.Repository.ExportMode.DisplayText
        Me.CmbAgencyCode.Properties.HotTrackItems = False
        Me.CmbAgencyCode.Properties.NullText = ""
        Me.CmbAgencyCode.Properties.PopupWidth = 408
        Me.CmbAgencyCode.Properties.SearchMode = DevExpress.XtraEditors.Controls.SearchMode.OnlyInPopup
        Me.CmbAgencyCode.Properties.ShowDropDown = DevExpress.XtraEditors.Controls.ShowDropDown.Never
        Me.CmbAgencyCode.Properties.TextEditStyle = DevExpress.XtraEditors.Controls.TextEditStyles.Standard
        Me.CmbAgencyCode.Size = New System.Drawing.Size(175, 22)
        Me.CmbAgencyCode.TabIndex = 3
        ConditionValidationRule5.ConditionOperator = DevExpress.XtraEditors.DXErrorProvider.ConditionOperator.IsNotBlank
        ConditionValidationRule5.ErrorText = "This value is not valid"
        Me.dvpData.SetValidationRule(Me.CmbAgencyCode, ConditionValidationRule5)
        '
        'TxtIncorNo
        '
        Me.TxtIncorNo.Location = New System.Drawing.Point(700, 375)
        Me.TxtIncorNo.Margin = New System.Windows.Forms.Padding(3, 2, 3, 2)
        Me.TxtIncorNo.Name = "TxtIncorNo"
        Me.TxtIncorNo.Properties.Appearance.BackColor = System.Drawing.Color.White
        Me.TxtIncorNo.Properties.Appearance.Options.UseBackColor = True
        Me.TxtIncorNo.Properties.MaxLength = 20
        Me.TxtIncorNo.Size = New System.Drawing.Size(125, 22)
        Me.TxtIncorNo.TabIndex = 36
        '
        'LblIncNo
        '
        Me.LblIncNo.Location = New System.Drawing.Point(542, 378)
        Me.LblIncNo.Margin = New System.Windows.Forms.Padding(3, 2, 3, 2)
        Me.LblIncNo.Name = "LblIncNo"
        Me.LblIncNo.Size = New System.Drawing.Size(108, 16)
        Me.LblIncNo.TabIndex = 81
        Me.LblIncNo.Text = "Incorporation No. :"
        '
        'ChkMailAddress
        '
        Me.ChkMailAddress.Location = New System.Drawing.Point(691, 569)
        Me.ChkMailAddress.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.ChkMailAddress.Name = "ChkMailAddress"
        Me.ChkMailAddress.Properties.Caption = "Same as Business Address"
        Me.ChkMailAddress.Size = New System.Drawing.Size(178, 21)
        Me.ChkMailAddress.TabIndex = 23
        '
        'CmbBankAccount1
        '
        Me.CmbBankAccount1.Location = New System.Drawing.Point(700, 431)
        Me.CmbBankAccount1.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.CmbBankAccount1.Name = "CmbBankAccount1"
        Me.CmbBankAccount1.Properties.Appearance.BackColor = System.Drawing.Color.White
        Me.CmbBankAccount1.Properties.Appearance.Options.UseBackColor = True
        Me.CmbBankAccount1.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo), New DevExpress.XtraEditors.Controls.EditorButton(), New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Plus)})
        Me.CmbBankAccount1.Properties.DropDownRows = 8
        Me.CmbBankAccount1.Properties.ExportMode = DevExpress.XtraEditors.Repository.ExportMode.DisplayText
        Me.CmbBankAccount1.Properties.HotTrackItems = False
        Me.CmbBankAccount1.Properties.NullText = ""
        Me.CmbBankAccount1.Properties.PopupWidth = 408
        Me.CmbBankAccount1.Properties.SearchMode = DevExpress.XtraEditors.Controls.SearchMode.OnlyInPopup
        Me.CmbBankAccount1.Properties.ShowDropDown = DevExpress.XtraEditors.Controls.ShowDropDown.Never
        Me.CmbBankAccount1.Properties.TextEditStyle = DevExpress.XtraEditors.Controls.TextEditStyles.Standard
        Me.CmbBankAccount1.Size = New System.Drawing.Size(175, 22)
        Me.CmbBankAccount1.TabIndex = 38
        '
        'TxtSecEmail
        '
        Me.TxtSecEmail.Location = New System.Drawing.Point(700, 347)
        Me.TxtSecEmail.Margin = New System.Windows.Forms.Padding(3, 2, 3, 2)
        Me.TxtSecEmail.Name = "TxtSecEmail"
        Me.TxtSecEmail.Properties.Appearance.BackColor = System.Drawing.Color.White
        Me.TxtSecEmail.Properties.Appearance.Options.UseBackColor = True
        Me.TxtSecEmail.Properties.MaxLength = 50
        Me.TxtSecEmail.Size = New System.Drawing.Size(125, 22)
        Me.TxtSecEmail.TabIndex = 35
        '
        'TxtSecMobile
        '
        Me.TxtSecMobile.Location = New System.Drawing.Point(700, 319)
        Me.TxtSecMobile.Margin = New System.Windows.Forms.Padding(3, 2, 3, 2)
        Me.TxtSecMobile.Name = "TxtSecMobile"
        Me.TxtSecMobile.Properties.Appearance.BackColor = System.Drawing.Color.White
        Me.TxtSecMobile.Properties.Appearance.Options.UseBackColor = True
        Me.TxtSecMobile.Properties.MaxLength = 64
        Me.TxtSecMobile.Size = New System.Drawing.Size(125, 22)
        Me.TxtSecMobile.TabIndex = 34
        '
        'TxtSecTel
        '
        Me.TxtSecTel.Location = New System.Drawing.Point(700, 291)
        Me.TxtSecTel.Margin = New System.Windows.Forms.Padding(3, 2, 3, 2)
        Me.TxtSecTel.Name = "TxtSecTel"
        Me.TxtSecTel.Properties.Appearance.BackColor = System.Drawing.Color.White
        Me.TxtSecTel.Properties.Appearance.Options.UseBackColor = True
        Me.TxtSecTel.Properties.MaxLength = 64
        Me.TxtSecTel.Size = New System.Drawing.Size(125, 22)
        Me.TxtSecTel.TabIndex = 33
        '
        'TxtSecIC
        '
        Me.TxtSecIC.Location = New System.Drawing.Point(700, 263)
        Me.TxtSecIC.Margin = New System.Windows.Forms.Padding(3, 2, 3, 2)
        Me.TxtSecIC.Name = "TxtSecIC"
        Me.TxtSecIC.Properties.Appearance.BackColor = System.Drawing.Color.White
        Me.TxtSecIC.Properties.Appearance.Options.UseBackColor = True
        Me.TxtSecIC.Properties.MaxLength = 15
        Me.TxtSecIC.Size = New System.Drawing.Size(250, 22)
        Me.TxtSecIC.TabIndex = 32
        '
        'TxtSecDesignation
        '
        Me.TxtSecDesignation.Location = New System.Drawing.Point(700, 235)
        Me.TxtSecDesignation.Margin = New System.Windows.Forms.Padding(3, 2, 3, 2)
        Me.TxtSecDesignation.Name = "TxtSecDesignation"
        Me.TxtSecDesignation.Properties.Appearance.BackColor = System.Drawing.Color.White
        Me.TxtSecDesignation.Properties.Appearance.Options.UseBackColor = True
        Me.TxtSecDesignation.Properties.MaxLength = 100
        Me.TxtSecDesignation.Size = New System.Drawing.Size(250, 22)
        Me.TxtSecDesignation.TabIndex = 31
        '
        'TxtSecConPerson
        '
        Me.TxtSecConPerson.Location = New System.Drawing.Point(700, 207)
        Me.TxtSecConPerson.Margin = New System.Windows.Forms.Padding(3, 2, 3, 2)
        Me.TxtSecConPerson.Name = "TxtSecConPerson"
        Me.TxtSecConPerson.Properties.Appearance.BackColor = System.Drawing.Color.White
        Me.TxtSecConPerson.Properties.Appearance.Options.UseBackColor = True
        Me.TxtSecConPerson.Properties.MaxLength = 100
        Me.TxtSecConPerson.Size = New System.Drawing.Size(250, 22)
        Me.TxtSecConPerson.TabIndex = 30
        '
        'TxtDesignation
        '
        Me.TxtDesignation.Location = New System.Drawing.Point(700, 67)
        Me.TxtDesignation.Margin = New System.Windows.Forms.Padding(3, 2, 3, 2)
        Me.TxtDesignation.Name = "TxtDesignation"
        Me.TxtDesignation.Properties.Appearance.BackColor = System.Drawing.Color.LightGoldenrodYellow
        Me.TxtDesignation.Properties.Appearance.Options.UseBackColor = True
        Me.TxtDesignation.Properties.MaxLength = 100
        Me.TxtDesignation.Size = New System.Drawing.Size(250, 22)
        Me.TxtDesignation.TabIndex = 25
        ConditionValidationRule6.ConditionOperator = DevExpress.XtraEditors.DXErrorProvider.ConditionOperator.IsNotBlank
        ConditionValidationRule6.ErrorText = "This value is not valid"
        Me.dvpData.SetValidationRule(Me.TxtDesignation, ConditionValidationRule6)
        '
        'gcAgentDetails
        '
        Me.gcAgentDetails.Controls.Add(Me.cmbRank)
        Me.gcAgentDetails.Controls.Add(Me.BtnSave)
        Me.gcAgentDetails.Controls.Add(Me.cmbFXSource)
        Me.gcAgentDetails.Controls.Add(Me.chkUpAgtCode)
        Me.gcAgentDetails.Controls.Add(Me.LblFXSource)
        Me.gcAgentDetails.Controls.Add(Me.CmbCompanyID)
        Me.gcAgentDetails.Controls.Add(Me.LblCompanyID)
        Me.gcAgentDetails.Controls.Add(Me.cmbSubAgentType)
        Me.gcAgentDetails.Controls.Add(Me.LblSubAgentType)
        Me.gcAgentDetails.Controls.Add(Me.TxtCrSettLag)
        Me.gcAgentDetails.Controls.Add(Me.LblCrSettLag)
        Me.gcAgentDetails.Controls.Add(Me.CmbAgencyCode)
        Me.gcAgentDetails.Controls.Add(Me.TxtIncorNo)
        Me.gcAgentDetails.Controls.Add(Me.LblIncNo)
        Me.gcAgentDetails.Controls.Add(Me.ChkMailAddress)
        Me.gcAgentDetails.Controls.Add(Me.CmbBankAccount1)
        Me.gcAgentDetails.Controls.Add(Me.TxtSecEmail)
        Me.gcAgentDetails.Controls.Add(Me.TxtSecMobile)
        Me.gcAgentDetails.Controls.Add(Me.TxtSecTel)
        Me.gcAgentDetails.Controls.Add(Me.TxtSecIC)
        Me.gcAgentDetails.Controls.Add(Me.TxtSecDesignation)
        Me.gcAgentDetails.Controls.Add(Me.TxtSecConPerson)
        Me.gcAgentDetails.Controls.Add(Me.TxtDesignation)
        Me.gcAgentDetails.Controls.Add(Me.TxtConPerson)
        Me.gcAgentDetails.Controls.Add(Me.LblBankAccNo2)
        Me.gcAgentDetails.Controls.Add(Me.LblSecEmail)
        Me.gcAgentDetails.Controls.Add(Me.LblSecMobile)
        Me.gcAgentDetails.Controls.Add(Me.LblSecTel)
        Me.gcAgentDetails.Controls.Add(Me.LblSecICNo)
        Me.gcAgentDetails.Controls.Add(Me.LblSecDesignation)
        Me.gcAgentDetails.Controls.Add(Me.LblSecContactPerson)
        Me.gcAgentDetails.Controls.Add(Me.LblDesignation)
        Me.gcAgentDetails.Controls.Add(Me.LblContactPerson)
        Me.gcAgentDetails.Controls.Add(Me.TxtMailAddress)
        Me.gcAgentDetails.Controls.Add(Me.LblMailAddress)
        Me.gcAgentDetails.Controls.Add(Me.LblGSTRegNo)
        Me.gcAgentDetails.Controls.Add(Me.TxtGSTNumber)
        Me.gcAgentDetails.Controls.Add(Me.LblGSTRegDate)
        Me.gcAgentDetails.Controls.Add(Me.DtGSTRegDate)
        Me.gcAgentDetails.Controls.Add(Me.LblAgentType)
        Me.gcAgentDetails.Controls.Add(Me.cmbAgentType)
        Me.gcAgentDetails.Controls.Add(Me.ChkTrailerFlag)
        Me.gcAgentDetails.Controls.Add(Me.LblTrailerFlag)
        Me.gcAgentDetails.Controls.Add(Me.LblFIMMNo)
        Me.gcAgentDetails.Controls.Add(Me.TxtFMUTM)
        Me.gcAgentDetails.Controls.Add(Me.LblBankAccNo1)
        Me.gcAgentDetails.Controls.Add(Me.CmbBankAccount)
        Me.gcAgentDetails.Controls.Add(Me.LblUpline)
        Me.gcAgentDetails.Controls.Add(Me.CmbUpline)
        Me.gcAgentDetails.Controls.Add(Me.LblRank)
        Me.gcAgentDetails.Controls.Add(Me.LBLRecruiter)
        Me.gcAgentDetails.Controls.Add(Me.CmbRecruiter)
        Me.gcAgentDetails.Controls.Add(Me.LblICNo)
        Me.gcAgentDetails.Controls.Add(Me.TxtIC)
        Me.gcAgentDetails.Controls.Add(Me.TxtEmail)
        Me.gcAgentDetails.Controls.Add(Me.LblEmail)
        Me.gcAgentDetails.Controls.Add(Me.LblMobile)
        Me.gcAgentDetails.Controls.Add(Me.TxtMobile)
        Me.gcAgentDetails.Controls.Add(Me.LblTel)
        Me.gcAgentDetails.Controls.Add(Me.TxtTel)
        Me.gcAgentDetails.Controls.Add(Me.LblAddress)
        Me.gcAgentDetails.Controls.Add(Me.TxtAddress)
        Me.gcAgentDetails.Controls.Add(Me.LblStatus)
        Me.gcAgentDetails.Controls.Add(Me.CmbStatus)
        Me.gcAgentDetails.Controls.Add(Me.LblStartDate)
        Me.gcAgentDetails.Controls.Add(Me.dtStartDate)
        Me.gcAgentDetails.Controls.Add(Me.LblFIMMRenewDate)
        Me.gcAgentDetails.Controls.Add(Me.dtRenewDate)
        Me.gcAgentDetails.Controls.Add(Me.LblFIMMRegDate)
        Me.gcAgentDetails.Controls.Add(Me.dtRegDate)
        Me.gcAgentDetails.Controls.Add(Me.LblAgentComCat)
        Me.gcAgentDetails.Controls.Add(Me.CmbAgentCom)
        Me.gcAgentDetails.Controls.Add(Me.LblAgencyCode)
        Me.gcAgentDetails.Controls.Add(Me.TxtCode)
        Me.gcAgentDetails.Controls.Add(Me.LblCode)
        Me.gcAgentDetails.Controls.Add(Me.LblAgentName)
        Me.gcAgentDetails.Controls.Add(Me.TxtAgentName)
        Me.gcAgentDetails.Dock = System.Windows.Forms.DockStyle.Fill
        Me.gcAgentDetails.Location = New System.Drawing.Point(0, 68)
        Me.gcAgentDetails.Margin = New System.Windows.Forms.Padding(3, 2, 3, 2)
        Me.gcAgentDetails.Name = "gcAgentDetails"
        Me.gcAgentDetails.Size = New System.Drawing.Size(1063, 628)
        Me.gcAgentDetails.TabIndex = 13
        Me.gcAgentDetails.Text = "Agent Details"
        '
        'BtnSave
        '
        Me.BtnSave.ImageOptions.Image = CType(resources.GetObject("BtnSave.ImageOptions.Image"), System.Drawing.Image)
        Me.BtnSave.Location = New System.Drawing.Point(911, 560)
        Me.BtnSave.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.BtnSave.Name = "BtnSave"
        Me.BtnSave.Size = New System.Drawing.Size(117, 49)
        ToolTipTitleItem1.Text = "Save Agent Details"
        ToolTipItem1.LeftIndent = 6
        ToolTipItem1.Text = "Click to Save Agent Details"
        SuperToolTip1.Items.Add(ToolTipTitleItem1)
        SuperToolTip1.Items.Add(ToolTipItem1)
        Me.BtnSave.SuperTip = SuperToolTip1
        Me.BtnSave.TabIndex = 42
        Me.BtnSave.Text = "Save"
        '
        'cmbFXSource
        '
        Me.cmbFXSource.Location = New System.Drawing.Point(700, 487)
        Me.cmbFXSource.Margin = New System.Windows.Forms.Padding(3, 2, 3, 2)
        Me.cmbFXSource.Name = "cmbFXSource"
        Me.cmbFXSource.Properties.Appearance.BackColor = System.Drawing.Color.LightGoldenrodYellow
        Me.cmbFXSource.Properties.Appearance.Options.UseBackColor = True
        Me.cmbFXSource.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.cmbFXSource.Properties.Items.AddRange(New Object() {"", "1", "2", "3", "4", "5"})
        Me.cmbFXSource.Size = New System.Drawing.Size(175, 22)
        Me.cmbFXSource.TabIndex = 41
        ConditionValidationRule7.ConditionOperator = DevExpress.XtraEditors.DXErrorProvider.ConditionOperator.IsNotBlank
        ConditionValidationRule7.ErrorText = "This value is not valid"
        Me.dvpData.SetValidationRule(Me.cmbFXSource, ConditionValidationRule7)
        '
        'TxtConPerson
        '
        Me.TxtConPerson.Location = New System.Drawing.Point(700, 39)
        Me.TxtConPerson.Margin = New System.Windows.Forms.Padding(3, 2, 3, 2)
        Me.TxtConPerson.Name = "TxtConPerson"
        Me.TxtConPerson.Properties.Appearance.BackColor = System.Drawing.Color.LightGoldenrodYellow
        Me.TxtConPerson.Properties.Appearance.Options.UseBackColor = True
        Me.TxtConPerson.Properties.MaxLength = 100
        Me.TxtConPerson.Size = New System.Drawing.Size(250, 22)
        Me.TxtConPerson.TabIndex = 24
        ConditionValidationRule8.ConditionOperator = DevExpress.XtraEditors.DXErrorProvider.ConditionOperator.IsNotBlank
        ConditionValidationRule8.ErrorText = "This value is not valid"
        Me.dvpData.SetValidationRule(Me.TxtConPerson, ConditionValidationRule8)
        '
        'LblBankAccNo2
        '
        Me.LblBankAccNo2.Location = New System.Drawing.Point(542, 434)
        Me.LblBankAccNo2.Margin = New System.Windows.Forms.Padding(3, 2, 3, 2)
        Me.LblBankAccNo2.Name = "LblBankAccNo2"
        Me.LblBankAccNo2.Size = New System.Drawing.Size(92, 16)
        Me.LblBankAccNo2.TabIndex = 62
        Me.LblBankAccNo2.Text = "Bank Account 2:"
        '
        'LblSecEmail
        '
        Me.LblSecEmail.Location = New System.Drawing.Point(542, 350)
        Me.LblSecEmail.Margin = New System.Windows.Forms.Padding(3, 2, 3, 2)
        Me.LblSecEmail.Name = "LblSecEmail"
        Me.LblSecEmail.Size = New System.Drawing.Size(61, 16)
        Me.LblSecEmail.TabIndex = 61
        Me.LblSecEmail.Text = "Sec Email:"
        '
        'LblSecMobile
        '
        Me.LblSecMobile.Location = New System.Drawing.Point(542, 322)
        Me.LblSecMobile.Margin = New System.Windows.Forms.Padding(3, 2, 3, 2)
        Me.LblSecMobile.Name = "LblSecMobile"
        Me.LblSecMobile.Size = New System.Drawing.Size(67, 16)
        Me.LblSecMobile.TabIndex = 60
        Me.LblSecMobile.Text = "Sec Mobile:"
        '
        'LblSecTel
        '
        Me.LblSecTel.Location = New System.Drawing.Point(542, 294)
        Me.LblSecTel.Margin = New System.Windows.Forms.Padding(3, 2, 3, 2)
        Me.LblSecTel.Name = "LblSecTel"
        Me.LblSecTel.Size = New System.Drawing.Size(48, 16)
        Me.LblSecTel.TabIndex = 59
        Me.LblSecTel.Text = "Sec Tel:"
        '
        'LblSecICNo
        '
        Me.LblSecICNo.Location = New System.Drawing.Point(542, 266)
        Me.LblSecICNo.Margin = New System.Windows.Forms.Padding(3, 2, 3, 2)
        Me.LblSecICNo.Name = "LblSecICNo"
        Me.LblSecICNo.Size = New System.Drawing.Size(91, 16)
        Me.LblSecICNo.TabIndex = 58
        Me.LblSecICNo.Text = "Sec IC Number:"
        '
        'LblSecDesignation
        '
        Me.LblSecDesignation.Location = New System.Drawing.Point(542, 238)
        Me.LblSecDesignation.Margin = New System.Windows.Forms.Padding(3, 2, 3, 2)
        Me.LblSecDesignation.Name = "LblSecDesignation"
        Me.LblSecDesignation.Size = New System.Drawing.Size(96, 16)
        Me.LblSecDesignation.TabIndex = 57
        Me.LblSecDesignation.Text = "Sec Designation:"
        '
        'LblSecContactPerson
        '
        Me.LblSecContactPerson.Location = New System.Drawing.Point(542, 210)
        Me.LblSecContactPerson.Margin = New System.Windows.Forms.Padding(3, 2, 3, 2)
        Me.LblSecContactPerson.Name = "LblSecContactPerson"
        Me.LblSecContactPerson.Size = New System.Drawing.Size(116, 16)
        Me.LblSecContactPerson.TabIndex = 56
        Me.LblSecContactPerson.Text = "Sec Contact Person:"
        '
        'LblDesignation
        '
        Me.LblDesignation.Location = New System.Drawing.Point(542, 70)
        Me.LblDesignation.Margin = New System.Windows.Forms.Padding(3, 2, 3, 2)
        Me.LblDesignation.Name = "LblDesignation"
        Me.LblDesignation.Size = New System.Drawing.Size(71, 16)
        Me.LblDesignation.TabIndex = 55
        Me.LblDesignation.Text = "Designation:"
        '
        'LblContactPerson
        '
        Me.LblContactPerson.Location = New System.Drawing.Point(542, 42)
        Me.LblContactPerson.Margin = New System.Windows.Forms.Padding(3, 2, 3, 2)
        Me.LblContactPerson.Name = "LblContactPerson"
        Me.LblContactPerson.Size = New System.Drawing.Size(91, 16)
        Me.LblContactPerson.TabIndex = 54
        Me.LblContactPerson.Text = "Contact Person:"
        '
        'TxtMailAddress
        '
        Me.TxtMailAddress.Location = New System.Drawing.Point(207, 569)
        Me.TxtMailAddress.Margin = New System.Windows.Forms.Padding(3, 2, 3, 2)
        Me.TxtMailAddress.Name = "TxtMailAddress"
        Me.TxtMailAddress.Properties.Appearance.BackColor = System.Drawing.Color.LightGoldenrodYellow
        Me.TxtMailAddress.Properties.Appearance.Options.UseBackColor = True
        Me.TxtMailAddress.Properties.MaxLength = 150
        Me.TxtMailAddress.Size = New System.Drawing.Size(476, 22)
        Me.TxtMailAddress.TabIndex = 22
        ConditionValidationRule9.ConditionOperator = DevExpress.XtraEditors.DXErrorProvider.ConditionOperator.IsNotBlank
        ConditionValidationRule9.ErrorText = "This value is not valid"
        Me.dvpData.SetValidationRule(Me.TxtMailAddress, ConditionValidationRule9)
        '
        'LblMailAddress
        '
        Me.LblMailAddress.Location = New System.Drawing.Point(51, 572)
        Me.LblMailAddress.Margin = New System.Windows.Forms.Padding(3, 2, 3, 2)
        Me.LblMailAddress.Name = "LblMailAddress"
        Me.LblMailAddress.Size = New System.Drawing.Size(95, 16)
        Me.LblMailAddress.TabIndex = 52
        Me.LblMailAddress.Text = "Mailing Address:"
        '
        'LblGSTRegNo
        '
        Me.LblGSTRegNo.Location = New System.Drawing.Point(51, 406)
        Me.LblGSTRegNo.Margin = New System.Windows.Forms.Padding(3, 2, 3, 2)
        Me.LblGSTRegNo.Name = "LblGSTRegNo"
        Me.LblGSTRegNo.Size = New System.Drawing.Size(78, 16)
        Me.LblGSTRegNo.TabIndex = 50
        Me.LblGSTRegNo.Text = "GST Reg No.:"
        '
        'TxtGSTNumber
        '
        Me.TxtGSTNumber.Location = New System.Drawing.Point(207, 403)
        Me.TxtGSTNumber.Margin = New System.Windows.Forms.Padding(3, 2, 3, 2)
        Me.TxtGSTNumber.Name = "TxtGSTNumber"
        Me.TxtGSTNumber.Properties.Appearance.BackColor = System.Drawing.Color.White
        Me.TxtGSTNumber.Properties.Appearance.Options.UseBackColor = True
        Me.TxtGSTNumber.Properties.MaxLength = 20
        Me.TxtGSTNumber.Size = New System.Drawing.Size(175, 22)
        Me.TxtGSTNumber.TabIndex = 15
        '
        'LblGSTRegDate
        '
        Me.LblGSTRegDate.Location = New System.Drawing.Point(51, 434)
        Me.LblGSTRegDate.Margin = New System.Windows.Forms.Padding(3, 2, 3, 2)
        Me.LblGSTRegDate.Name = "LblGSTRegDate"
        Me.LblGSTRegDate.Size = New System.Drawing.Size(85, 16)
        Me.LblGSTRegDate.TabIndex = 48
        Me.LblGSTRegDate.Text = "GST Reg Date:"
        '
        'DtGSTRegDate
        '
        Me.DtGSTRegDate.EditValue = Nothing
        Me.DtGSTRegDate.Location = New System.Drawing.Point(207, 431)
        Me.DtGSTRegDate.Margin = New System.Windows.Forms.Padding(3, 2, 3, 2)
        Me.DtGSTRegDate.Name = "DtGSTRegDate"
        Me.DtGSTRegDate.Properties.Appearance.BackColor = System.Drawing.Color.White
        Me.DtGSTRegDate.Properties.Appearance.Options.UseBackColor = True
        Me.DtGSTRegDate.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.DtGSTRegDate.Properties.CalendarTimeProperties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton()})
        Me.DtGSTRegDate.Size = New System.Drawing.Size(125, 22)
        Me.DtGSTRegDate.TabIndex = 16
        '
        'LblAgentType
        '
        Me.LblAgentType.Location = New System.Drawing.Point(51, 154)
        Me.LblAgentType.Margin = New System.Windows.Forms.Padding(3, 2, 3, 2)
        Me.LblAgentType.Name = "LblAgentType"
        Me.LblAgentType.Size = New System.Drawing.Size(70, 16)
        Me.LblAgentType.TabIndex = 46
        Me.LblAgentType.Text = "Agent Type:"
        '
        'cmbAgentType
        '
        Me.cmbAgentType.Location = New System.Drawing.Point(207, 151)
        Me.cmbAgentType.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.cmbAgentType.Name = "cmbAgentType"
        Me.cmbAgentType.Properties.Appearance.BackColor = System.Drawing.Color.LightGoldenrodYellow
        Me.cmbAgentType.Properties.Appearance.Options.UseBackColor = True
        Me.cmbAgentType.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo), New DevExpress.XtraEditors.Controls.EditorButton(), New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Plus)})
        Me.cmbAgentType.Properties.DropDownRows = 8
        Me.cmbAgentType.Properties.ExportMode = DevExpress.XtraEditors.Repository.ExportMode.DisplayText
        Me.cmbAgentType.Properties.HotTrackItems = False
        Me.cmbAgentType.Properties.NullText = ""
        Me.cmbAgentType.Properties.PopupWidth = 408
        Me.cmbAgentType.Properties.SearchMode = DevExpress.XtraEditors.Controls.SearchMode.OnlyInPopup
        Me.cmbAgentType.Properties.ShowDropDown = DevExpress.XtraEditors.Controls.ShowDropDown.Never
        Me.cmbAgentType.Properties.TextEditStyle = DevExpress.XtraEditors.Controls.TextEditStyles.Standard
        Me.cmbAgentType.Size = New System.Drawing.Size(175, 22)
        Me.cmbAgentType.TabIndex = 5
        ConditionValidationRule10.ConditionOperator = DevExpress.XtraEditors.DXErrorProvider.ConditionOperator.IsNotBlank
        ConditionValidationRule10.ErrorText = "This value is not valid"
        Me.dvpData.SetValidationRule(Me.cmbAgentType, ConditionValidationRule10)
        '
        'ChkTrailerFlag
        '
        Me.ChkTrailerFlag.Location = New System.Drawing.Point(207, 375)
        Me.ChkTrailerFlag.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.ChkTrailerFlag.Name = "ChkTrailerFlag"
        Me.ChkTrailerFlag.Properties.Caption = "Receive Trailer"
        Me.ChkTrailerFlag.Size = New System.Drawing.Size(127, 21)
        Me.ChkTrailerFlag.TabIndex = 13
        '
        'LblTrailerFlag
        '
        Me.LblTrailerFlag.Location = New System.Drawing.Point(51, 377)
        Me.LblTrailerFlag.Margin = New System.Windows.Forms.Padding(3, 2, 3, 2)
        Me.LblTrailerFlag.Name = "LblTrailerFlag"
        Me.LblTrailerFlag.Size = New System.Drawing.Size(71, 16)
        Me.LblTrailerFlag.TabIndex = 43
        Me.LblTrailerFlag.Text = "Trailer Flag:"
        '
        'LblFIMMNo
        '
        Me.LblFIMMNo.Location = New System.Drawing.Point(51, 210)
        Me.LblFIMMNo.Margin = New System.Windows.Forms.Padding(3, 2, 3, 2)
        Me.LblFIMMNo.Name = "LblFIMMNo"
        Me.LblFIMMNo.Size = New System.Drawing.Size(55, 16)
        Me.LblFIMMNo.TabIndex = 41
        Me.LblFIMMNo.Text = "FIMM No:"
        '
        'TxtFMUTM
        '
        Me.TxtFMUTM.Location = New System.Drawing.Point(207, 207)
        Me.TxtFMUTM.Margin = New System.Windows.Forms.Padding(3, 2, 3, 2)
        Me.TxtFMUTM.Name = "TxtFMUTM"
        Me.TxtFMUTM.Properties.Appearance.BackColor = System.Drawing.Color.White
        Me.TxtFMUTM.Properties.Appearance.Options.UseBackColor = True
        Me.TxtFMUTM.Properties.MaxLength = 20
        Me.TxtFMUTM.Size = New System.Drawing.Size(175, 22)
        Me.TxtFMUTM.TabIndex = 7
        '
        'LblBankAccNo1
        '
        Me.LblBankAccNo1.Location = New System.Drawing.Point(541, 406)
        Me.LblBankAccNo1.Margin = New System.Windows.Forms.Padding(3, 2, 3, 2)
        Me.LblBankAccNo1.Name = "LblBankAccNo1"
        Me.LblBankAccNo1.Size = New System.Drawing.Size(92, 16)
        Me.LblBankAccNo1.TabIndex = 39
        Me.LblBankAccNo1.Text = "Bank Account 1:"
        '
        'CmbBankAccount
        '
        Me.CmbBankAccount.Location = New System.Drawing.Point(700, 403)
        Me.CmbBankAccount.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.CmbBankAccount.Name = "CmbBankAccount"
        Me.CmbBankAccount.Properties.Appearance.BackColor = System.Drawing.Color.LightGoldenrodYellow
        Me.CmbBankAccount.Properties.Appearance.Options.UseBackColor = True
        Me.CmbBankAccount.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo), New DevExpress.XtraEditors.Controls.EditorButton(), New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Plus)})
        Me.CmbBankAccount.Properties.DropDownRows = 8
        Me.CmbBankAccount.Properties.ExportMode = DevExpress.XtraEditors.Repository.ExportMode.DisplayText
        Me.CmbBankAccount.Properties.HotTrackItems = False
        Me.CmbBankAccount.Properties.NullText = ""
        Me.CmbBankAccount.Properties.PopupWidth = 408
        Me.CmbBankAccount.Properties.SearchMode = DevExpress.XtraEditors.Controls.SearchMode.OnlyInPopup
        Me.CmbBankAccount.Properties.ShowDropDown = DevExpress.XtraEditors.Controls.ShowDropDown.Never
        Me.CmbBankAccount.Properties.TextEditStyle = DevExpress.XtraEditors.Controls.TextEditStyles.Standard
        Me.CmbBankAccount.Size = New System.Drawing.Size(175, 22)
        Me.CmbBankAccount.TabIndex = 37
        ConditionValidationRule11.ConditionOperator = DevExpress.XtraEditors.DXErrorProvider.ConditionOperator.IsNotBlank
        ConditionValidationRule11.ErrorText = "This value is not valid"
        Me.dvpData.SetValidationRule(Me.CmbBankAccount, ConditionValidationRule11)
        '
        'LblUpline
        '
        Me.LblUpline.Location = New System.Drawing.Point(51, 490)
        Me.LblUpline.Margin = New System.Windows.Forms.Padding(3, 2, 3, 2)
        Me.LblUpline.Name = "LblUpline"
        Me.LblUpline.Size = New System.Drawing.Size(40, 16)
        Me.LblUpline.TabIndex = 37
        Me.LblUpline.Text = "Upline:"
        '
        'CmbUpline
        '
        Me.CmbUpline.Location = New System.Drawing.Point(207, 487)
        Me.CmbUpline.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.CmbUpline.Name = "CmbUpline"
        Me.CmbUpline.Properties.Appearance.BackColor = System.Drawing.Color.LightGoldenrodYellow
        Me.CmbUpline.Properties.Appearance.Options.UseBackColor = True
        Me.CmbUpline.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo), New DevExpress.XtraEditors.Controls.EditorButton()})
        Me.CmbUpline.Properties.DropDownRows = 8
        Me.CmbUpline.Properties.ExportMode = DevExpress.XtraEditors.Repository.ExportMode.DisplayText
        Me.CmbUpline.Properties.HotTrackItems = False
        Me.CmbUpline.Properties.NullText = ""
        Me.CmbUpline.Properties.PopupWidth = 408
        Me.CmbUpline.Properties.SearchMode = DevExpress.XtraEditors.Controls.SearchMode.OnlyInPopup
        Me.CmbUpline.Properties.ShowDropDown = DevExpress.XtraEditors.Controls.ShowDropDown.Never
        Me.CmbUpline.Properties.TextEditStyle = DevExpress.XtraEditors.Controls.TextEditStyles.Standard
        Me.CmbUpline.Size = New System.Drawing.Size(175, 22)
        Me.CmbUpline.TabIndex = 18
        '
        'LblRank
        '
        Me.LblRank.Location = New System.Drawing.Point(51, 518)
        Me.LblRank.Margin = New System.Windows.Forms.Padding(3, 2, 3, 2)
        Me.LblRank.Name = "LblRank"
        Me.LblRank.Size = New System.Drawing.Size(33, 16)
        Me.LblRank.TabIndex = 35
        Me.LblRank.Text = "Rank:"
        '
        'LBLRecruiter
        '
        Me.LBLRecruiter.Location = New System.Drawing.Point(51, 462)
        Me.LBLRecruiter.Margin = New System.Windows.Forms.Padding(3, 2, 3, 2)
        Me.LBLRecruiter.Name = "LBLRecruiter"
        Me.LBLRecruiter.Size = New System.Drawing.Size(57, 16)
        Me.LBLRecruiter.TabIndex = 33
        Me.LBLRecruiter.Text = "Recruiter:"
        '
        'CmbRecruiter
        '
        Me.CmbRecruiter.Location = New System.Drawing.Point(207, 459)
        Me.CmbRecruiter.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.CmbRecruiter.Name = "CmbRecruiter"
        Me.CmbRecruiter.Properties.Appearance.BackColor = System.Drawing.Color.LightGoldenrodYellow
        Me.CmbRecruiter.Properties.Appearance.Options.UseBackColor = True
        Me.CmbRecruiter.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo), New DevExpress.XtraEditors.Controls.EditorButton()})
        Me.CmbRecruiter.Properties.DropDownRows = 8
        Me.CmbRecruiter.Properties.ExportMode = DevExpress.XtraEditors.Repository.ExportMode.DisplayText
        Me.CmbRecruiter.Properties.HotTrackItems = False
        Me.CmbRecruiter.Properties.NullText = ""
        Me.CmbRecruiter.Properties.PopupWidth = 408
        Me.CmbRecruiter.Properties.SearchMode = DevExpress.XtraEditors.Controls.SearchMode.OnlyInPopup
        Me.CmbRecruiter.Properties.ShowDropDown = DevExpress.XtraEditors.Controls.ShowDropDown.Never
        Me.CmbRecruiter.Properties.TextEditStyle = DevExpress.XtraEditors.Controls.TextEditStyles.Standard
        Me.CmbRecruiter.Size = New System.Drawing.Size(175, 22)
        Me.CmbRecruiter.TabIndex = 17
        ConditionValidationRule12.ConditionOperator = DevExpress.XtraEditors.DXErrorProvider.ConditionOperator.IsNotBlank
        ConditionValidationRule12.ErrorText = "This value is not valid"
        Me.dvpData.SetValidationRule(Me.CmbRecruiter, ConditionValidationRule12)
        '
        'LblICNo
        '
        Me.LblICNo.Location = New System.Drawing.Point(542, 98)
        Me.LblICNo.Margin = New System.Windows.Forms.Padding(3, 2, 3, 2)
        Me.LblICNo.Name = "LblICNo"
        Me.LblICNo.Size = New System.Drawing.Size(66, 16)
        Me.LblICNo.TabIndex = 31
        Me.LblICNo.Text = "IC Number:"
        '
        'TxtIC
        '
        Me.TxtIC.Location = New System.Drawing.Point(700, 95)
        Me.TxtIC.Margin = New System.Windows.Forms.Padding(3, 2, 3, 2)
        Me.TxtIC.Name = "TxtIC"
        Me.TxtIC.Properties.Appearance.BackColor = System.Drawing.Color.LightGoldenrodYellow
        Me.TxtIC.Properties.Appearance.Options.UseBackColor = True
        Me.TxtIC.Properties.MaxLength = 15
        Me.TxtIC.Size = New System.Drawing.Size(250, 22)
        Me.TxtIC.TabIndex = 26
        ConditionValidationRule13.ConditionOperator = DevExpress.XtraEditors.DXErrorProvider.ConditionOperator.IsNotBlank
        ConditionValidationRule13.ErrorText = "This value is not valid"
        Me.dvpData.SetValidationRule(Me.TxtIC, ConditionValidationRule13)
        '
        'TxtEmail
        '
        Me.TxtEmail.Location = New System.Drawing.Point(700, 179)
        Me.TxtEmail.Margin = New System.Windows.Forms.Padding(3, 2, 3, 2)
        Me.TxtEmail.Name = "TxtEmail"
        Me.TxtEmail.Properties.Appearance.BackColor = System.Drawing.Color.LightGoldenrodYellow
        Me.TxtEmail.Properties.Appearance.Options.UseBackColor = True
        Me.TxtEmail.Properties.MaxLength = 50
        Me.TxtEmail.Size = New System.Drawing.Size(250, 22)
        Me.TxtEmail.TabIndex = 29
        ConditionValidationRule14.ConditionOperator = DevExpress.XtraEditors.DXErrorProvider.ConditionOperator.IsNotBlank
        ConditionValidationRule14.ErrorText = "This value is not valid"
        Me.dvpData.SetValidationRule(Me.TxtEmail, ConditionValidationRule14)
        '
        'LblEmail
        '
        Me.LblEmail.Location = New System.Drawing.Point(542, 182)
        Me.LblEmail.Margin = New System.Windows.Forms.Padding(3, 2, 3, 2)
        Me.LblEmail.Name = "LblEmail"
        Me.LblEmail.Size = New System.Drawing.Size(36, 16)
        Me.LblEmail.TabIndex = 28
        Me.LblEmail.Text = "Email:"
        '
        'LblMobile
        '
        Me.LblMobile.Location = New System.Drawing.Point(542, 154)
        Me.LblMobile.Margin = New System.Windows.Forms.Padding(3, 2, 3, 2)
        Me.LblMobile.Name = "LblMobile"
        Me.LblMobile.Size = New System.Drawing.Size(42, 16)
        Me.LblMobile.TabIndex = 27
        Me.LblMobile.Text = "Mobile:"
        '
        'TxtMobile
        '
        Me.TxtMobile.Location = New System.Drawing.Point(700, 151)
        Me.TxtMobile.Margin = New System.Windows.Forms.Padding(3, 2, 3, 2)
        Me.TxtMobile.Name = "TxtMobile"
        Me.TxtMobile.Properties.Appearance.BackColor = System.Drawing.Color.LightGoldenrodYellow
        Me.TxtMobile.Properties.Appearance.Options.UseBackColor = True
        Me.TxtMobile.Properties.MaxLength = 64
        Me.TxtMobile.Size = New System.Drawing.Size(125, 22)
        Me.TxtMobile.TabIndex = 28
        ConditionValidationRule15.ConditionOperator = DevExpress.XtraEditors.DXErrorProvider.ConditionOperator.IsNotBlank
        ConditionValidationRule15.ErrorText = "This value is not valid"
        Me.dvpData.SetValidationRule(Me.TxtMobile, ConditionValidationRule15)
        '
        'LblTel
        '
        Me.LblTel.Location = New System.Drawing.Point(542, 126)
        Me.LblTel.Margin = New System.Windows.Forms.Padding(3, 2, 3, 2)
        Me.LblTel.Name = "LblTel"
        Me.LblTel.Size = New System.Drawing.Size(23, 16)
        Me.LblTel.TabIndex = 25
        Me.LblTel.Text = "Tel:"
        '
        'TxtTel
        '
        Me.TxtTel.Location = New System.Drawing.Point(700, 123)
        Me.TxtTel.Margin = New System.Windows.Forms.Padding(3, 2, 3, 2)
        Me.TxtTel.Name = "TxtTel"
        Me.TxtTel.Properties.Appearance.BackColor = System.Drawing.Color.LightGoldenrodYellow
        Me.TxtTel.Properties.Appearance.Options.UseBackColor = True
        Me.TxtTel.Properties.MaxLength = 64
        Me.TxtTel.Size = New System.Drawing.Size(125, 22)
        Me.TxtTel.TabIndex = 27
        ConditionValidationRule16.ConditionOperator = DevExpress.XtraEditors.DXErrorProvider.ConditionOperator.IsNotBlank
        ConditionValidationRule16.ErrorText = "This value is not valid"
        Me.dvpData.SetValidationRule(Me.TxtTel, ConditionValidationRule16)
        '
        'LblAddress
        '
        Me.LblAddress.Location = New System.Drawing.Point(51, 544)
        Me.LblAddress.Margin = New System.Windows.Forms.Padding(3, 2, 3, 2)
        Me.LblAddress.Name = "LblAddress"
        Me.LblAddress.Size = New System.Drawing.Size(51, 16)
        Me.LblAddress.TabIndex = 23
        Me.LblAddress.Text = "Address:"
        '
        'TxtAddress
        '
        Me.TxtAddress.Location = New System.Drawing.Point(207, 541)
        Me.TxtAddress.Margin = New System.Windows.Forms.Padding(3, 2, 3, 2)
        Me.TxtAddress.Name = "TxtAddress"
        Me.TxtAddress.Properties.Appearance.BackColor = System.Drawing.Color.LightGoldenrodYellow
        Me.TxtAddress.Properties.Appearance.Options.UseBackColor = True
        Me.TxtAddress.Properties.MaxLength = 150
        Me.TxtAddress.Size = New System.Drawing.Size(476, 22)
        Me.TxtAddress.TabIndex = 21
        ConditionValidationRule17.ConditionOperator = DevExpress.XtraEditors.DXErrorProvider.ConditionOperator.IsNotBlank
        ConditionValidationRule17.ErrorText = "This value is not valid"
        Me.dvpData.SetValidationRule(Me.TxtAddress, ConditionValidationRule17)
        '
        'LblStatus
        '
        Me.LblStatus.Location = New System.Drawing.Point(51, 322)
        Me.LblStatus.Margin = New System.Windows.Forms.Padding(3, 2, 3, 2)
        Me.LblStatus.Name = "LblStatus"
        Me.LblStatus.Size = New System.Drawing.Size(41, 16)
        Me.LblStatus.TabIndex = 21
        Me.LblStatus.Text = "Status:"
        '
        'CmbStatus
        '
        Me.CmbStatus.Location = New System.Drawing.Point(207, 319)
        Me.CmbStatus.Margin = New System.Windows.Forms.Padding(3, 2, 3, 2)
        Me.CmbStatus.Name = "CmbStatus"
        Me.CmbStatus.Properties.Appearance.BackColor = System.Drawing.Color.LightGoldenrodYellow
        Me.CmbStatus.Properties.Appearance.Options.UseBackColor = True
        Me.CmbStatus.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.CmbStatus.Properties.Items.AddRange(New Object() {"Active", "Inactive"})
        Me.CmbStatus.Size = New System.Drawing.Size(100, 22)
        Me.CmbStatus.TabIndex = 11
        ConditionValidationRule18.ConditionOperator = DevExpress.XtraEditors.DXErrorProvider.ConditionOperator.IsNotBlank
        ConditionValidationRule18.ErrorText = "This value is not valid"
        Me.dvpData.SetValidationRule(Me.CmbStatus, ConditionValidationRule18)
        '
        'LblStartDate
        '
        Me.LblStartDate.Location = New System.Drawing.Point(51, 294)
        Me.LblStartDate.Margin = New System.Windows.Forms.Padding(3, 2, 3, 2)
        Me.LblStartDate.Name = "LblStartDate"
        Me.LblStartDate.Size = New System.Drawing.Size(63, 16)
        Me.LblStartDate.TabIndex = 19
        Me.LblStartDate.Text = "Start Date:"
        '
        'dtStartDate
        '
        Me.dtStartDate.EditValue = Nothing
        Me.dtStartDate.Location = New System.Drawing.Point(207, 291)
        Me.dtStartDate.Margin = New System.Windows.Forms.Padding(3, 2, 3, 2)
        Me.dtStartDate.Name = "dtStartDate"
        Me.dtStartDate.Properties.Appearance.BackColor = System.Drawing.Color.LightGoldenrodYellow
        Me.dtStartDate.Properties.Appearance.Options.UseBackColor = True
        Me.dtStartDate.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.dtStartDate.Properties.CalendarTimeProperties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton()})
        Me.dtStartDate.Size = New System.Drawing.Size(125, 22)
        Me.dtStartDate.TabIndex = 10
        ConditionValidationRule19.ConditionOperator = DevExpress.XtraEditors.DXErrorProvider.ConditionOperator.IsNotBlank
        ConditionValidationRule19.ErrorText = "This value is not valid"
        Me.dvpData.SetValidationRule(Me.dtStartDate, ConditionValidationRule19)
        '
        'LblFIMMRenewDate
        '
        Me.LblFIMMRenewDate.Location = New System.Drawing.Point(51, 266)
        Me.LblFIMMRenewDate.Margin = New System.Windows.Forms.Padding(3, 2, 3, 2)
        Me.LblFIMMRenewDate.Name = "LblFIMMRenewDate"
        Me.LblFIMMRenewDate.Size = New System.Drawing.Size(119, 16)
        Me.LblFIMMRenewDate.TabIndex = 17
        Me.LblFIMMRenewDate.Text = "FIMM Renewal Date:"
        '
        'dtRenewDate
        '
        Me.dtRenewDate.EditValue = Nothing
        Me.dtRenewDate.Location = New System.Drawing.Point(207, 263)
        Me.dtRenewDate.Margin = New System.Windows.Forms.Padding(3, 2, 3, 2)
        Me.dtRenewDate.Name = "dtRenewDate"
        Me.dtRenewDate.Properties.Appearance.BackColor = System.Drawing.Color.White
        Me.dtRenewDate.Properties.Appearance.Options.UseBackColor = True
        Me.dtRenewDate.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.dtRenewDate.Properties.CalendarTimeProperties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton()})
        Me.dtRenewDate.Size = New System.Drawing.Size(125, 22)
        Me.dtRenewDate.TabIndex = 9
        '
        'LblFIMMRegDate
        '
        Me.LblFIMMRegDate.Location = New System.Drawing.Point(51, 238)
        Me.LblFIMMRegDate.Margin = New System.Windows.Forms.Padding(3, 2, 3, 2)
        Me.LblFIMMRegDate.Name = "LblFIMMRegDate"
        Me.LblFIMMRegDate.Size = New System.Drawing.Size(92, 16)
        Me.LblFIMMRegDate.TabIndex = 15
        Me.LblFIMMRegDate.Text = "FIMM Reg Date:"
        '
        'dtRegDate
        '
        Me.dtRegDate.EditValue = Nothing
        Me.dtRegDate.Location = New System.Drawing.Point(207, 235)
        Me.dtRegDate.Margin = New System.Windows.Forms.Padding(3, 2, 3, 2)
        Me.dtRegDate.Name = "dtRegDate"
        Me.dtRegDate.Properties.Appearance.BackColor = System.Drawing.Color.White
        Me.dtRegDate.Properties.Appearance.Options.UseBackColor = True
        Me.dtRegDate.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.dtRegDate.Properties.CalendarTimeProperties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton()})
        Me.dtRegDate.Size = New System.Drawing.Size(125, 22)
        Me.dtRegDate.TabIndex = 8
        '
        'LblAgentComCat
        '
        Me.LblAgentComCat.Location = New System.Drawing.Point(51, 126)
        Me.LblAgentComCat.Margin = New System.Windows.Forms.Padding(3, 2, 3, 2)
        Me.LblAgentComCat.Name = "LblAgentComCat"
        Me.LblAgentComCat.Size = New System.Drawing.Size(138, 16)
        Me.LblAgentComCat.TabIndex = 13
        Me.LblAgentComCat.Text = "Agent Comm. Category:"
        '
        'CmbAgentCom
        '
        Me.CmbAgentCom.Location = New System.Drawing.Point(207, 123)
        Me.CmbAgentCom.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.CmbAgentCom.Name = "CmbAgentCom"
        Me.CmbAgentCom.Properties.Appearance.BackColor = System.Drawing.Color.LightGoldenrodYellow
        Me.CmbAgentCom.Properties.Appearance.Options.UseBackColor = True
        Me.CmbAgentCom.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo), New DevExpress.XtraEditors.Controls.EditorButton(), New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Plus)})
        Me.CmbAgentCom.Properties.DropDownRows = 8
        Me.CmbAgentCom.Properties.ExportMode = DevExpress.XtraEditors.Repository.ExportMode.DisplayText
        Me.CmbAgentCom.Properties.HotTrackItems = False
        Me.CmbAgentCom.Properties.NullText = ""
        Me.CmbAgentCom.Properties.PopupWidth = 408
        Me.CmbAgentCom.Properties.SearchMode = DevExpress.XtraEditors.Controls.SearchMode.OnlyInPopup
        Me.CmbAgentCom.Properties.ShowDropDown = DevExpress.XtraEditors.Controls.ShowDropDown.Never
        Me.CmbAgentCom.Properties.TextEditStyle = DevExpress.XtraEditors.Controls.TextEditStyles.Standard
        Me.CmbAgentCom.Size = New System.Drawing.Size(175, 22)
        Me.CmbAgentCom.TabIndex = 4
        ConditionValidationRule20.ConditionOperator = DevExpress.XtraEditors.DXErrorProvider.ConditionOperator.IsNotBlank
        ConditionValidationRule20.ErrorText = "This value is not valid"
        Me.dvpData.SetValidationRule(Me.CmbAgentCom, ConditionValidationRule20)
        '
        'LblAgencyCode
        '
        Me.LblAgencyCode.Location = New System.Drawing.Point(51, 98)
        Me.LblAgencyCode.Margin = New System.Windows.Forms.Padding(3, 2, 3, 2)
        Me.LblAgencyCode.Name = "LblAgencyCode"
        Me.LblAgencyCode.Size = New System.Drawing.Size(79, 16)
        Me.LblAgencyCode.TabIndex = 11
        Me.LblAgencyCode.Text = "Agency Code:"
        '
        'TxtCode
        '
        Me.TxtCode.Location = New System.Drawing.Point(207, 39)
        Me.TxtCode.Margin = New System.Windows.Forms.Padding(3, 2, 3, 2)
        Me.TxtCode.Name = "TxtCode"
        Me.TxtCode.Properties.Appearance.BackColor = System.Drawing.Color.LightGoldenrodYellow
        Me.TxtCode.Properties.Appearance.Options.UseBackColor = True
        Me.TxtCode.Properties.MaxLength = 15
        Me.TxtCode.Size = New System.Drawing.Size(125, 22)
        Me.TxtCode.TabIndex = 1
        ConditionValidationRule21.ConditionOperator = DevExpress.XtraEditors.DXErrorProvider.ConditionOperator.IsNotBlank
        ConditionValidationRule21.ErrorText = "This value is not valid"
        Me.dvpData.SetValidationRule(Me.TxtCode, ConditionValidationRule21)
        '
        'LblCode
        '
        Me.LblCode.Location = New System.Drawing.Point(51, 42)
        Me.LblCode.Margin = New System.Windows.Forms.Padding(3, 2, 3, 2)
        Me.LblCode.Name = "LblCode"
        Me.LblCode.Size = New System.Drawing.Size(71, 16)
        Me.LblCode.TabIndex = 6
        Me.LblCode.Text = "Agent Code:"
        '
        'LblAgentName
        '
        Me.LblAgentName.Location = New System.Drawing.Point(51, 70)
        Me.LblAgentName.Margin = New System.Windows.Forms.Padding(3, 2, 3, 2)
        Me.LblAgentName.Name = "LblAgentName"
        Me.LblAgentName.Size = New System.Drawing.Size(75, 16)
        Me.LblAgentName.TabIndex = 7
        Me.LblAgentName.Text = "Agent Name:"
        '
        'TxtAgentName
        '
        Me.TxtAgentName.Location = New System.Drawing.Point(207, 67)
        Me.TxtAgentName.Margin = New System.Windows.Forms.Padding(3, 2, 3, 2)
        Me.TxtAgentName.Name = "TxtAgentName"
        Me.TxtAgentName.Properties.Appearance.BackColor = System.Drawing.Color.LightGoldenrodYellow
        Me.TxtAgentName.Properties.Appearance.Options.UseBackColor = True
        Me.TxtAgentName.Properties.MaxLength = 50
        Me.TxtAgentName.Size = New System.Drawing.Size(250, 22)
        Me.TxtAgentName.TabIndex = 2
        ConditionValidationRule22.ConditionOperator = DevExpress.XtraEditors.DXErrorProvider.ConditionOperator.IsNotBlank
        ConditionValidationRule22.ErrorText = "This value is not valid"
        Me.dvpData.SetValidationRule(Me.TxtAgentName, ConditionValidationRule22)
        '
        'PcHeader
        '
        Me.PcHeader.Controls.Add(Me.PicHeader)
        Me.PcHeader.Controls.Add(Me.LblTitle)
        Me.PcHeader.Dock = System.Windows.Forms.DockStyle.Top
        Me.PcHeader.Location = New System.Drawing.Point(0, 0)
        Me.PcHeader.Margin = New System.Windows.Forms.Padding(3, 2, 3, 2)
        Me.PcHeader.Name = "PcHeader"
        Me.PcHeader.Size = New System.Drawing.Size(1063, 68)
        Me.PcHeader.TabIndex = 12
        '
        'PicHeader
        '
        Me.PicHeader.Cursor = System.Windows.Forms.Cursors.Default
        Me.PicHeader.EditValue = resources.GetObject("PicHeader.EditValue")
        Me.PicHeader.Location = New System.Drawing.Point(25, 0)
        Me.PicHeader.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.PicHeader.Name = "PicHeader"
        Me.PicHeader.Properties.Appearance.BackColor = System.Drawing.Color.Transparent
        Me.PicHeader.Properties.Appearance.Options.UseBackColor = True
        Me.PicHeader.Properties.BorderStyle = DevExpress.XtraEditors.Controls.BorderStyles.NoBorder
        Me.PicHeader.Properties.ShowCameraMenuItem = DevExpress.XtraEditors.Controls.CameraMenuItemVisibility.Auto
        Me.PicHeader.Properties.SizeMode = DevExpress.XtraEditors.Controls.PictureSizeMode.Zoom
        Me.PicHeader.Size = New System.Drawing.Size(90, 68)
        Me.PicHeader.TabIndex = 6
        '
        'LblTitle
        '
        Me.LblTitle.Appearance.Font = New System.Drawing.Font("Segoe UI Light", 12.0!, System.Drawing.FontStyle.Italic, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LblTitle.Appearance.Options.UseFont = True
        Me.LblTitle.Location = New System.Drawing.Point(121, 12)
        Me.LblTitle.Margin = New System.Windows.Forms.Padding(3, 2, 3, 2)
        Me.LblTitle.Name = "LblTitle"
        Me.LblTitle.Size = New System.Drawing.Size(88, 28)
        Me.LblTitle.TabIndex = 1
        Me.LblTitle.Text = "Agent CALSAVO"
        '
        'dvpData
        '
        Me.dvpData.ValidationMode = DevExpress.XtraEditors.DXErrorProvider.ValidationMode.Manual
        '
        'cmbRank
        '
        Me.cmbRank.Location = New System.Drawing.Point(207, 515)
        Me.cmbRank.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.cmbRank.Name = "cmbRank"
        Me.cmbRank.Properties.Appearance.BackColor = System.Drawing.Color.LightGoldenrodYellow
        Me.cmbRank.Properties.Appearance.Options.UseBackColor = True
        Me.cmbRank.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo), New DevExpress.XtraEditors.Controls.EditorButton(), New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Plus)})
        Me.cmbRank.Properties.DropDownRows = 8
        Me.cmbRank.Properties.ExportMode = DevExpress.XtraEditors.Repository.ExportMode.DisplayText
        Me.cmbRank.Properties.HotTrackItems = False
        Me.cmbRank.Properties.NullText = ""
        Me.cmbRank.Properties.PopupWidth = 408
        Me.cmbRank.Properties.SearchMode = DevExpress.XtraEditors.Controls.SearchMode.OnlyInPopup
        Me.cmbRank.Properties.ShowDropDown = DevExpress.XtraEditors.Controls.ShowDropDown.Never
        Me.cmbRank.Properties.TextEditStyle = DevExpress.XtraEditors.Controls.TextEditStyles.Standard
        Me.cmbRank.Size = New System.Drawing.Size(175, 22)
        Me.cmbRank.TabIndex = 19
        ConditionValidationRule23.ConditionOperator = DevExpress.XtraEditors.DXErrorProvider.ConditionOperator.IsNotBlank
        ConditionValidationRule23.ErrorText = "This value is not valid"
        Me.dvpData.SetValidationRule(Me.cmbRank, ConditionValidationRule23)
        '
        'FormAgent
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(7.0!, 16.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(1063, 696)
        Me.Controls.Add(Me.gcAgentDetails)
        Me.Controls.Add(Me.PcHeader)
        Me.IconOptions.Image = My.Resources.Resources.Fendaren_Company_Diamond
        Me.Name = "FormAgent"
        Me.Text = "FormAgent"
        CType(Me.chkUpAgtCode.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.CmbCompanyID.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.cmbSubAgentType.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TxtCrSettLag.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.CmbAgencyCode.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TxtIncorNo.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.ChkMailAddress.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.CmbBankAccount1.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TxtSecEmail.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TxtSecMobile.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TxtSecTel.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TxtSecIC.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TxtSecDesignation.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TxtSecConPerson.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TxtDesignation.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.gcAgentDetails, System.ComponentModel.ISupportInitialize).EndInit()
        Me.gcAgentDetails.ResumeLayout(False)
        Me.gcAgentDetails.PerformLayout()
        CType(Me.cmbFXSource.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TxtConPerson.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TxtMailAddress.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TxtGSTNumber.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.DtGSTRegDate.Properties.CalendarTimeProperties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.DtGSTRegDate.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.cmbAgentType.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.ChkTrailerFlag.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TxtFMUTM.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.CmbBankAccount.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.CmbUpline.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.CmbRecruiter.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TxtIC.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TxtEmail.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TxtMobile.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TxtTel.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TxtAddress.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.CmbStatus.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.dtStartDate.Properties.CalendarTimeProperties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.dtStartDate.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.dtRenewDate.Properties.CalendarTimeProperties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.dtRenewDate.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.dtRegDate.Properties.CalendarTimeProperties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.dtRegDate.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.CmbAgentCom.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TxtCode.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TxtAgentName.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PcHeader, System.ComponentModel.ISupportInitialize).EndInit()
        Me.PcHeader.ResumeLayout(False)
        Me.PcHeader.PerformLayout()
        CType(Me.PicHeader.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.dvpData, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.cmbRank.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)

    End Sub
End Class
