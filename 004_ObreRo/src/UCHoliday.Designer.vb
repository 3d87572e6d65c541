<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class UCHoliday
    Inherits DevExpress.XtraEditors.XtraUserControl

    'UserControl overrides dispose to clean up the component list.
    <System.Diagnostics.DebuggerNonUserCode()> _
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        Try
            If disposing AndAlso components IsNot Nothing Then
                components.Dispose()
            End If
        Finally
            MyBase.Dispose(disposing)
        End Try
    End Sub

    'Required by the Windows Form Designer
    Private components As System.ComponentModel.IContainer

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.components = New System.ComponentModel.Container()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(UCHoliday))
        Dim SuperToolTip5 As DevExpress.Utils.SuperToolTip = New DevExpress.Utils.SuperToolTip()
        Dim ToolTipTitleItem5 As DevExpress.Utils.ToolTipTitleItem = New DevExpress.Utils.ToolTipTitleItem()
        Dim ToolTipItem5 As DevExpress.Utils.ToolTipItem = New DevExpress.Utils.ToolTipItem()
        Dim SuperToolTip6 As DevExpress.Utils.SuperToolTip = New DevExpress.Utils.SuperToolTip()
        Dim ToolTipTitleItem6 As DevExpress.Utils.ToolTipTitleItem = New DevExpress.Utils.ToolTipTitleItem()
        Dim ToolTipItem6 As DevExpress.Utils.ToolTipItem = New DevExpress.Utils.ToolTipItem()
        Dim ConditionValidationRule3 As DevExpress.XtraEditors.DXErrorProvider.ConditionValidationRule = New DevExpress.XtraEditors.DXErrorProvider.ConditionValidationRule()
        Dim SuperToolTip13 As DevExpress.Utils.SuperToolTip = New DevExpress.Utils.SuperToolTip()
        Dim ToolTipTitleItem13 As DevExpress.Utils.ToolTipTitleItem = New DevExpress.Utils.ToolTipTitleItem()
        Dim ToolTipItem13 As DevExpress.Utils.ToolTipItem = New DevExpress.Utils.ToolTipItem()
        Dim ConditionValidationRule4 As DevExpress.XtraEditors.DXErrorProvider.ConditionValidationRule = New DevExpress.XtraEditors.DXErrorProvider.ConditionValidationRule()
        Me.Panel3 = New System.Windows.Forms.Panel()
        Me.PanelControl1 = New DevExpress.XtraEditors.PanelControl()
        Me.BtnClearCommon = New DevExpress.XtraEditors.CheckButton()
        Me.BtnClearPublic = New DevExpress.XtraEditors.CheckButton()
        Me.BtnCommon = New DevExpress.XtraEditors.CheckButton()
        Me.ImageList = New System.Windows.Forms.ImageList(Me.components)
        Me.BtnPublic = New DevExpress.XtraEditors.CheckButton()
        Me.BtnLoad = New DevExpress.XtraEditors.SimpleButton()
        Me.LabelControl2 = New DevExpress.XtraEditors.LabelControl()
        Me.LabelControl1 = New DevExpress.XtraEditors.LabelControl()
        Me.Label1 = New System.Windows.Forms.Label()
        Me.NumYear = New System.Windows.Forms.NumericUpDown()
        Me.ToolTipMngr = New System.Windows.Forms.ToolTip(Me.components)
        Me.GroupControl1 = New DevExpress.XtraEditors.GroupControl()
        Me.CmbState = New FendarenControls.FendarenLookUpEdit()
        Me.CmbCountryID = New FendarenControls.FendarenLookUpEdit()
        Me.dvpHoliday = New DevExpress.XtraEditors.DXErrorProvider.DXValidationProvider(Me.components)
        Me.PnlCalendar = New System.Windows.Forms.Panel()
        Me.PnlTop = New System.Windows.Forms.Panel()
        Me.PnlLeft = New System.Windows.Forms.Panel()
        Me.PnlDay = New System.Windows.Forms.Panel()
        Me.Panel4 = New System.Windows.Forms.Panel()
        Me.Panel3.SuspendLayout()
        CType(Me.PanelControl1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.PanelControl1.SuspendLayout()
        CType(Me.NumYear, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.GroupControl1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.GroupControl1.SuspendLayout()
        CType(Me.CmbState.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.CmbCountryID.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.dvpHoliday, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.PnlCalendar.SuspendLayout()
        Me.Panel4.SuspendLayout()
        Me.SuspendLayout()
        '
        'Panel3
        '
        Me.Panel3.BackColor = System.Drawing.Color.FromArgb(CType(CType(238, Byte), Integer), CType(CType(240, Byte), Integer), CType(CType(246, Byte), Integer))
        Me.Panel3.Controls.Add(Me.PanelControl1)
        Me.Panel3.Controls.Add(Me.BtnCommon)
        Me.Panel3.Controls.Add(Me.BtnPublic)
        Me.Panel3.Dock = System.Windows.Forms.DockStyle.Top
        Me.Panel3.Location = New System.Drawing.Point(225, 0)
        Me.Panel3.Margin = New System.Windows.Forms.Padding(0)
        Me.Panel3.Name = "Panel3"
        Me.Panel3.Size = New System.Drawing.Size(575, 40)
        Me.Panel3.TabIndex = 6
        '
        'PanelControl1
        '
        Me.PanelControl1.Appearance.BackColor = System.Drawing.Color.Transparent
        Me.PanelControl1.Appearance.Options.UseBackColor = True
        Me.PanelControl1.BorderStyle = DevExpress.XtraEditors.Controls.BorderStyles.NoBorder
        Me.PanelControl1.Controls.Add(Me.BtnClearCommon)
        Me.PanelControl1.Controls.Add(Me.BtnClearPublic)
        Me.PanelControl1.Dock = System.Windows.Forms.DockStyle.Right
        Me.PanelControl1.Location = New System.Drawing.Point(317, 0)
        Me.PanelControl1.Name = "PanelControl1"
        Me.PanelControl1.Size = New System.Drawing.Size(258, 40)
        Me.PanelControl1.TabIndex = 4
        '
        'BtnClearCommon
        '
        Me.BtnClearCommon.ImageOptions.ImageIndex = 0
        Me.BtnClearCommon.Location = New System.Drawing.Point(155, 5)
        Me.BtnClearCommon.Name = "BtnClearCommon"
        Me.BtnClearCommon.Size = New System.Drawing.Size(100, 31)
        Me.BtnClearCommon.TabIndex = 3
        Me.BtnClearCommon.Text = "Clear Common"
        '
        'BtnClearPublic
        '
        Me.BtnClearPublic.ImageOptions.ImageIndex = 0
        Me.BtnClearPublic.Location = New System.Drawing.Point(49, 5)
        Me.BtnClearPublic.Name = "BtnClearPublic"
        Me.BtnClearPublic.Size = New System.Drawing.Size(100, 31)
        Me.BtnClearPublic.TabIndex = 3
        Me.BtnClearPublic.Text = "Clear Public"
        '
        'BtnCommon
        '
        Me.BtnCommon.ImageOptions.ImageIndex = 2
        Me.BtnCommon.ImageOptions.ImageList = Me.ImageList
        Me.BtnCommon.Location = New System.Drawing.Point(127, 5)
        Me.BtnCommon.Name = "BtnCommon"
        Me.BtnCommon.Size = New System.Drawing.Size(115, 31)
        Me.BtnCommon.TabIndex = 3
        Me.BtnCommon.Text = "Common Holiday"
        '
        'ImageList
        '
        Me.ImageList.ImageStream = CType(resources.GetObject("ImageList.ImageStream"), System.Windows.Forms.ImageListStreamer)
        Me.ImageList.TransparentColor = System.Drawing.Color.Transparent
        Me.ImageList.Images.SetKeyName(0, "ChkNormal.gif")
        Me.ImageList.Images.SetKeyName(1, "ChkChecked.gif")
        Me.ImageList.Images.SetKeyName(2, "ChkBlue.gif")
        Me.ImageList.Images.SetKeyName(3, "ChkDisable.png")
        Me.ImageList.Images.SetKeyName(4, "ChkBoth.png")
        '
        'BtnPublic
        '
        Me.BtnPublic.ImageOptions.ImageIndex = 1
        Me.BtnPublic.ImageOptions.ImageList = Me.ImageList
        Me.BtnPublic.Location = New System.Drawing.Point(6, 5)
        Me.BtnPublic.Name = "BtnPublic"
        Me.BtnPublic.Size = New System.Drawing.Size(115, 31)
        Me.BtnPublic.TabIndex = 3
        Me.BtnPublic.Text = "Public Holiday"
        '
        'BtnLoad
        '
        Me.BtnLoad.DialogResult = System.Windows.Forms.DialogResult.Cancel
        Me.BtnLoad.ImageOptions.Image = CType(resources.GetObject("BtnLoad.ImageOptions.Image"), System.Drawing.Image)
        Me.BtnLoad.ImageOptions.Location = DevExpress.XtraEditors.ImageLocation.MiddleCenter
        Me.BtnLoad.Location = New System.Drawing.Point(77, 118)
        Me.BtnLoad.LookAndFeel.SkinName = "Money Twins"
        Me.BtnLoad.LookAndFeel.Style = DevExpress.LookAndFeel.LookAndFeelStyle.Office2003
        Me.BtnLoad.Name = "BtnLoad"
        Me.BtnLoad.Size = New System.Drawing.Size(100, 56)
        ToolTipTitleItem5.Text = "Load Holiday"
        ToolTipItem5.LeftIndent = 6
        ToolTipItem5.Text = "Click To Load Holidays."
        SuperToolTip5.Items.Add(ToolTipTitleItem5)
        SuperToolTip5.Items.Add(ToolTipItem5)
        Me.BtnLoad.SuperTip = SuperToolTip5
        Me.BtnLoad.TabIndex = 3
        Me.BtnLoad.Text = "Load"
        '
        'LabelControl2
        '
        Me.LabelControl2.Location = New System.Drawing.Point(31, 95)
        Me.LabelControl2.Name = "LabelControl2"
        Me.LabelControl2.Size = New System.Drawing.Size(30, 13)
        Me.LabelControl2.TabIndex = 4
        Me.LabelControl2.Text = "State:"
        '
        'LabelControl1
        '
        Me.LabelControl1.Location = New System.Drawing.Point(31, 69)
        Me.LabelControl1.Name = "LabelControl1"
        Me.LabelControl1.Size = New System.Drawing.Size(43, 13)
        Me.LabelControl1.TabIndex = 4
        Me.LabelControl1.Text = "Country:"
        '
        'Label1
        '
        Me.Label1.AutoSize = True
        Me.Label1.Location = New System.Drawing.Point(28, 42)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(33, 13)
        Me.Label1.TabIndex = 0
        Me.Label1.Text = "Year:"
        '
        'NumYear
        '
        Me.NumYear.Location = New System.Drawing.Point(77, 40)
        Me.NumYear.Maximum = New Decimal(New Integer() {2050, 0, 0, 0})
        Me.NumYear.Minimum = New Decimal(New Integer() {2000, 0, 0, 0})
        Me.NumYear.Name = "NumYear"
        Me.NumYear.Size = New System.Drawing.Size(74, 21)
        Me.NumYear.TabIndex = 3
        Me.NumYear.Value = New Decimal(New Integer() {2000, 0, 0, 0})
        '
        'GroupControl1
        '
        Me.GroupControl1.Controls.Add(Me.BtnLoad)
        Me.GroupControl1.Controls.Add(Me.CmbState)
        Me.GroupControl1.Controls.Add(Me.CmbCountryID)
        Me.GroupControl1.Controls.Add(Me.NumYear)
        Me.GroupControl1.Controls.Add(Me.LabelControl2)
        Me.GroupControl1.Controls.Add(Me.Label1)
        Me.GroupControl1.Controls.Add(Me.LabelControl1)
        Me.GroupControl1.Dock = System.Windows.Forms.DockStyle.Left
        Me.GroupControl1.Location = New System.Drawing.Point(0, 0)
        Me.GroupControl1.Name = "GroupControl1"
        Me.GroupControl1.Size = New System.Drawing.Size(225, 600)
        Me.GroupControl1.TabIndex = 8
        Me.GroupControl1.Text = "Please Select Holiday Region"
        '
        'CmbState
        '
        Me.CmbState.Location = New System.Drawing.Point(77, 92)
        Me.CmbState.Name = "CmbState"
        Me.CmbState.Properties.Appearance.BackColor = System.Drawing.Color.LightGoldenrodYellow
        Me.CmbState.Properties.Appearance.Options.UseBackColor = True
        Me.CmbState.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo), New DevExpress.XtraEditors.Controls.EditorButton()})
        Me.CmbState.Properties.DropDownRows = 8
        Me.CmbState.Properties.ExportMode = DevExpress.XtraEditors.Repository.ExportMode.DisplayText
        Me.CmbState.Properties.HotTrackItems = False
        Me.CmbState.Properties.NullText = ""
        Me.CmbState.Properties.SearchMode = DevExpress.XtraEditors.Controls.SearchMode.OnlyInPopup
        Me.CmbState.Properties.ShowDropDown = DevExpress.XtraEditors.Controls.ShowDropDown.Never
        Me.CmbState.Properties.TextEditStyle = DevExpress.XtraEditors.Controls.TextEditStyles.Standard
        Me.CmbState.Size = New System.Drawing.Size(125, 20)
        ToolTipTitleItem6.Text = "State"
        ToolTipItem6.LeftIndent = 6
        ToolTipItem6.Text = "Option-1. Key in State and Press Enter." & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Option-2. Click" &
    " the ... for State List."
        SuperToolTip6.Items.Add(ToolTipTitleItem6)
        SuperToolTip6.Items.Add(ToolTipItem6)
        Me.CmbState.SuperTip = SuperToolTip6
        Me.CmbState.TabIndex = 7
        ConditionValidationRule3.ConditionOperator = DevExpress.XtraEditors.DXErrorProvider.ConditionOperator.IsNotBlank
        ConditionValidationRule3.ErrorText = "This value is not valid"
        Me.dvpHoliday.SetValidationRule(Me.CmbState, ConditionValidationRule3)
        '
        'CmbCountryID
        '
        Me.CmbCountryID.Location = New System.Drawing.Point(77, 66)
        Me.CmbCountryID.Name = "CmbCountryID"
        Me.CmbCountryID.Properties.Appearance.BackColor = System.Drawing.Color.LightGoldenrodYellow
        Me.CmbCountryID.Properties.Appearance.Options.UseBackColor = True
        Me.CmbCountryID.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo), New DevExpress.XtraEditors.Controls.EditorButton()})
        Me.CmbCountryID.Properties.DropDownRows = 8
        Me.CmbCountryID.Properties.ExportMode = DevExpress.XtraEditors.Repository.ExportMode.DisplayText
        Me.CmbCountryID.Properties.HotTrackItems = False
        Me.CmbCountryID.Properties.NullText = ""
        Me.CmbCountryID.Properties.SearchMode = DevExpress.XtraEditors.Controls.SearchMode.OnlyInPopup
        Me.CmbCountryID.Properties.ShowDropDown = DevExpress.XtraEditors.Controls.ShowDropDown.Never
        Me.CmbCountryID.Properties.TextEditStyle = DevExpress.XtraEditors.Controls.TextEditStyles.Standard
        Me.CmbCountryID.Size = New System.Drawing.Size(125, 20)
        ToolTipTitleItem13.Text = "Country"
        ToolTipItem13.LeftIndent = 6
        ToolTipItem13.Text = "Option-1. Key in Country and Press Enter." & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Option" &
    "-2. Click the ... for Country List."
        SuperToolTip13.Items.Add(ToolTipTitleItem13)
        SuperToolTip13.Items.Add(ToolTipItem13)
        Me.CmbCountryID.SuperTip = SuperToolTip13
        Me.CmbCountryID.TabIndex = 6
        ConditionValidationRule4.ConditionOperator = DevExpress.XtraEditors.DXErrorProvider.ConditionOperator.IsNotBlank
        ConditionValidationRule4.ErrorText = "This value is not valid"
        Me.dvpHoliday.SetValidationRule(Me.CmbCountryID, ConditionValidationRule4)
        '
        'dvpHoliday
        '
        Me.dvpHoliday.ValidationMode = DevExpress.XtraEditors.DXErrorProvider.ValidationMode.Manual
        '
        'PnlCalendar
        '
        Me.PnlCalendar.BackColor = System.Drawing.Color.Transparent
        Me.PnlCalendar.Controls.Add(Me.PnlTop)
        Me.PnlCalendar.Controls.Add(Me.PnlLeft)
        Me.PnlCalendar.Controls.Add(Me.PnlDay)
        Me.PnlCalendar.Dock = System.Windows.Forms.DockStyle.Fill
        Me.PnlCalendar.Location = New System.Drawing.Point(0, 0)
        Me.PnlCalendar.Name = "PnlCalendar"
        Me.PnlCalendar.Size = New System.Drawing.Size(575, 560)
        Me.PnlCalendar.TabIndex = 0
        Me.PnlCalendar.Visible = False
        '
        'PnlTop
        '
        Me.PnlTop.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.PnlTop.BackColor = System.Drawing.Color.FromArgb(CType(CType(52, Byte), Integer), CType(CType(132, Byte), Integer), CType(CType(195, Byte), Integer))
        Me.PnlTop.Location = New System.Drawing.Point(40, 0)
        Me.PnlTop.Name = "PnlTop"
        Me.PnlTop.Size = New System.Drawing.Size(535, 25)
        Me.PnlTop.TabIndex = 4
        '
        'PnlLeft
        '
        Me.PnlLeft.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.PnlLeft.BackColor = System.Drawing.Color.FromArgb(CType(CType(52, Byte), Integer), CType(CType(132, Byte), Integer), CType(CType(195, Byte), Integer))
        Me.PnlLeft.Location = New System.Drawing.Point(0, 24)
        Me.PnlLeft.Name = "PnlLeft"
        Me.PnlLeft.Size = New System.Drawing.Size(40, 536)
        Me.PnlLeft.TabIndex = 2
        '
        'PnlDay
        '
        Me.PnlDay.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.PnlDay.Location = New System.Drawing.Point(40, 25)
        Me.PnlDay.Name = "PnlDay"
        Me.PnlDay.Size = New System.Drawing.Size(535, 534)
        Me.PnlDay.TabIndex = 5
        '
        'Panel4
        '
        Me.Panel4.BackColor = System.Drawing.Color.Transparent
        Me.Panel4.Controls.Add(Me.PnlCalendar)
        Me.Panel4.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Panel4.Location = New System.Drawing.Point(225, 40)
        Me.Panel4.Margin = New System.Windows.Forms.Padding(0)
        Me.Panel4.Name = "Panel4"
        Me.Panel4.Size = New System.Drawing.Size(575, 560)
        Me.Panel4.TabIndex = 0
        '
        'UCHoliday
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.Controls.Add(Me.Panel4)
        Me.Controls.Add(Me.Panel3)
        Me.Controls.Add(Me.GroupControl1)
        Me.Name = "UCHoliday"
        Me.Size = New System.Drawing.Size(800, 600)
        Me.Panel3.ResumeLayout(False)
        CType(Me.PanelControl1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.PanelControl1.ResumeLayout(False)
        CType(Me.NumYear, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.GroupControl1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.GroupControl1.ResumeLayout(False)
        Me.GroupControl1.PerformLayout()
        CType(Me.CmbState.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.CmbCountryID.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.dvpHoliday, System.ComponentModel.ISupportInitialize).EndInit()
        Me.PnlCalendar.ResumeLayout(False)
        Me.Panel4.ResumeLayout(False)
        Me.ResumeLayout(False)

    End Sub

    Friend WithEvents Panel3 As System.Windows.Forms.Panel
    Friend WithEvents BtnClearCommon As DevExpress.XtraEditors.CheckButton
    Friend WithEvents BtnClearPublic As DevExpress.XtraEditors.CheckButton
    Friend WithEvents BtnCommon As DevExpress.XtraEditors.CheckButton
    Friend WithEvents BtnPublic As DevExpress.XtraEditors.CheckButton
    Friend WithEvents BtnLoad As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents LabelControl2 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents LabelControl1 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents NumYear As System.Windows.Forms.NumericUpDown
    Friend WithEvents ToolTipMngr As System.Windows.Forms.ToolTip
    Friend WithEvents GroupControl1 As DevExpress.XtraEditors.GroupControl
    Friend WithEvents CmbCountryID As FendarenControls.FendarenLookUpEdit
    Friend WithEvents CmbState As FendarenControls.FendarenLookUpEdit
    Friend WithEvents dvpHoliday As DevExpress.XtraEditors.DXErrorProvider.DXValidationProvider
    Friend WithEvents PnlCalendar As System.Windows.Forms.Panel
    Friend WithEvents PnlDay As System.Windows.Forms.Panel
    Friend WithEvents PnlTop As System.Windows.Forms.Panel
    Friend WithEvents PnlLeft As System.Windows.Forms.Panel
    Friend WithEvents Panel4 As System.Windows.Forms.Panel
    Friend WithEvents ImageList As System.Windows.Forms.ImageList
    Friend WithEvents PanelControl1 As DevExpress.XtraEditors.PanelControl

End Class
