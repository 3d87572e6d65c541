<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class FormACFundPoolAssigned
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
        Me.components = New System.ComponentModel.Container()
        Dim ConditionValidationRule1 As DevExpress.XtraEditors.DXErrorProvider.ConditionValidationRule = New DevExpress.XtraEditors.DXErrorProvider.ConditionValidationRule()
        Dim ConditionValidationRule2 As DevExpress.XtraEditors.DXErrorProvider.ConditionValidationRule = New DevExpress.XtraEditors.DXErrorProvider.ConditionValidationRule()
        Dim ConditionValidationRule3 As DevExpress.XtraEditors.DXErrorProvider.ConditionValidationRule = New DevExpress.XtraEditors.DXErrorProvider.ConditionValidationRule()
        Dim ConditionValidationRule4 As DevExpress.XtraEditors.DXErrorProvider.ConditionValidationRule = New DevExpress.XtraEditors.DXErrorProvider.ConditionValidationRule()
        Me.DvpFundAssigned = New DevExpress.XtraEditors.DXErrorProvider.DXValidationProvider(Me.components)
        Me.txtPoolName = New DevExpress.XtraEditors.TextEdit()
        Me.txtPoolIDName = New DevExpress.XtraEditors.TextEdit()
        Me.txtPoolDesc = New DevExpress.XtraEditors.TextEdit()
        Me.cmbFundCode = New FendarenControls.FendarenLookUpEdit()
        Me.cmbPoolID = New FendarenControls.FendarenLookUpEdit()
        Me.PanelControl1 = New DevExpress.XtraEditors.PanelControl()
        Me.gcAddNewPool = New DevExpress.XtraEditors.GroupControl()
        Me.btnSave = New DevExpress.XtraEditors.SimpleButton()
        Me.btnClear = New DevExpress.XtraEditors.SimpleButton()
        Me.lblPoolName = New DevExpress.XtraEditors.LabelControl()
        Me.lblFundCode = New DevExpress.XtraEditors.LabelControl()
        Me.lblDescription = New DevExpress.XtraEditors.LabelControl()
        Me.btnAdd = New DevExpress.XtraEditors.SimpleButton()
        Me.gcPoolID = New DevExpress.XtraEditors.GroupControl()
        Me.btnSearch = New DevExpress.XtraEditors.SimpleButton()
        Me.lblPoolIDName = New DevExpress.XtraEditors.LabelControl()
        Me.lblPoolID = New DevExpress.XtraEditors.LabelControl()
        Me.gcPoolInfo = New DevExpress.XtraEditors.GroupControl()
        Me.gcPoolAssigned = New DevExpress.XtraGrid.GridControl()
        Me.gvPoolAssigned = New DevExpress.XtraGrid.Views.Grid.GridView()
        Me.gccPools = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.gccFundCode = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.gccPoolDesc = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.gccPoolID = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.gccPoolIDName = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.RepositoryItemButtonEditDesc = New DevExpress.XtraEditors.Repository.RepositoryItemButtonEdit()
        CType(Me.DvpFundAssigned, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtPoolName.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtPoolIDName.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtPoolDesc.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.cmbFundCode.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.cmbPoolID.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PanelControl1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.PanelControl1.SuspendLayout()
        CType(Me.gcAddNewPool, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.gcAddNewPool.SuspendLayout()
        CType(Me.gcPoolID, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.gcPoolID.SuspendLayout()
        CType(Me.gcPoolInfo, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.gcPoolInfo.SuspendLayout()
        CType(Me.gcPoolAssigned, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.gvPoolAssigned, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.RepositoryItemButtonEditDesc, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'txtPoolName
        '
        Me.txtPoolName.Location = New System.Drawing.Point(126, 28)
        Me.txtPoolName.Name = "txtPoolName"
        Me.txtPoolName.Properties.Appearance.BackColor = System.Drawing.Color.LightGoldenrodYellow
        Me.txtPoolName.Properties.Appearance.Options.UseBackColor = True
        Me.txtPoolName.Size = New System.Drawing.Size(149, 20)
        Me.txtPoolName.TabIndex = 5
        ConditionValidationRule1.ConditionOperator = DevExpress.XtraEditors.DXErrorProvider.ConditionOperator.IsNotBlank
        ConditionValidationRule1.ErrorText = "Please Enter Pool Name"
        Me.DvpFundAssigned.SetValidationRule(Me.txtPoolName, ConditionValidationRule1)
        '
        'txtPoolIDName
        '
        Me.txtPoolIDName.Location = New System.Drawing.Point(126, 62)
        Me.txtPoolIDName.Name = "txtPoolIDName"
        Me.txtPoolIDName.Properties.Appearance.BackColor = System.Drawing.Color.LightGoldenrodYellow
        Me.txtPoolIDName.Properties.Appearance.Options.UseBackColor = True
        Me.txtPoolIDName.Size = New System.Drawing.Size(251, 20)
        Me.txtPoolIDName.TabIndex = 4
        ConditionValidationRule2.ConditionOperator = DevExpress.XtraEditors.DXErrorProvider.ConditionOperator.IsNotBlank
        ConditionValidationRule2.ErrorText = "Please Enter Pool ID Name"
        Me.DvpFundAssigned.SetValidationRule(Me.txtPoolIDName, ConditionValidationRule2)
        '
        'txtPoolDesc
        '
        Me.txtPoolDesc.Location = New System.Drawing.Point(126, 88)
        Me.txtPoolDesc.Name = "txtPoolDesc"
        Me.txtPoolDesc.Properties.Appearance.BackColor = System.Drawing.Color.LightGoldenrodYellow
        Me.txtPoolDesc.Properties.Appearance.Options.UseBackColor = True
        Me.txtPoolDesc.Size = New System.Drawing.Size(243, 20)
        Me.txtPoolDesc.TabIndex = 7
        ConditionValidationRule3.ConditionOperator = DevExpress.XtraEditors.DXErrorProvider.ConditionOperator.IsNotBlank
        ConditionValidationRule3.ErrorText = "Please Enter Pool's Description"
        Me.DvpFundAssigned.SetValidationRule(Me.txtPoolDesc, ConditionValidationRule3)
        '
        'cmbFundCode
        '
        Me.cmbFundCode.Location = New System.Drawing.Point(126, 58)
        Me.cmbFundCode.Name = "cmbFundCode"
        Me.cmbFundCode.Properties.Appearance.BackColor = System.Drawing.Color.LightGoldenrodYellow
        Me.cmbFundCode.Properties.Appearance.Options.UseBackColor = True
        Me.cmbFundCode.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.DropDown), New DevExpress.XtraEditors.Controls.EditorButton()})
        Me.cmbFundCode.Properties.DropDownRows = 8
        Me.cmbFundCode.Properties.ExportMode = DevExpress.XtraEditors.Repository.ExportMode.Value
        Me.cmbFundCode.Properties.HotTrackItems = False
        Me.cmbFundCode.Properties.NullText = ""
        Me.cmbFundCode.Properties.SearchMode = DevExpress.XtraEditors.Controls.SearchMode.OnlyInPopup
        Me.cmbFundCode.Properties.ShowDropDown = DevExpress.XtraEditors.Controls.ShowDropDown.Never
        Me.cmbFundCode.Properties.TextEditStyle = DevExpress.XtraEditors.Controls.TextEditStyles.Standard
        Me.cmbFundCode.Size = New System.Drawing.Size(149, 20)
        Me.cmbFundCode.TabIndex = 6
        ConditionValidationRule4.ConditionOperator = DevExpress.XtraEditors.DXErrorProvider.ConditionOperator.IsNotBlank
        ConditionValidationRule4.ErrorText = "Please Enter Fund Code"
        Me.DvpFundAssigned.SetValidationRule(Me.cmbFundCode, ConditionValidationRule4)
        '
        'cmbPoolID
        '
        Me.cmbPoolID.Location = New System.Drawing.Point(126, 29)
        Me.cmbPoolID.Name = "cmbPoolID"
        Me.cmbPoolID.Properties.Appearance.BackColor = System.Drawing.Color.LightGoldenrodYellow
        Me.cmbPoolID.Properties.Appearance.Options.UseBackColor = True
        Me.cmbPoolID.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.DropDown), New DevExpress.XtraEditors.Controls.EditorButton()})
        Me.cmbPoolID.Properties.DropDownRows = 8
        Me.cmbPoolID.Properties.ExportMode = DevExpress.XtraEditors.Repository.ExportMode.Value
        Me.cmbPoolID.Properties.HotTrackItems = False
        Me.cmbPoolID.Properties.NullText = ""
        Me.cmbPoolID.Properties.SearchMode = DevExpress.XtraEditors.Controls.SearchMode.OnlyInPopup
        Me.cmbPoolID.Properties.ShowDropDown = DevExpress.XtraEditors.Controls.ShowDropDown.Never
        Me.cmbPoolID.Properties.TextEditStyle = DevExpress.XtraEditors.Controls.TextEditStyles.Standard
        Me.cmbPoolID.Size = New System.Drawing.Size(149, 20)
        Me.cmbPoolID.TabIndex = 0
        '
        'PanelControl1
        '
        Me.PanelControl1.Controls.Add(Me.gcAddNewPool)
        Me.PanelControl1.Controls.Add(Me.gcPoolID)
        Me.PanelControl1.Dock = System.Windows.Forms.DockStyle.Left
        Me.PanelControl1.Location = New System.Drawing.Point(0, 0)
        Me.PanelControl1.Name = "PanelControl1"
        Me.PanelControl1.Size = New System.Drawing.Size(404, 345)
        Me.PanelControl1.TabIndex = 6
        '
        'gcAddNewPool
        '
        Me.gcAddNewPool.Controls.Add(Me.btnSave)
        Me.gcAddNewPool.Controls.Add(Me.btnClear)
        Me.gcAddNewPool.Controls.Add(Me.lblPoolName)
        Me.gcAddNewPool.Controls.Add(Me.txtPoolName)
        Me.gcAddNewPool.Controls.Add(Me.lblFundCode)
        Me.gcAddNewPool.Controls.Add(Me.txtPoolDesc)
        Me.gcAddNewPool.Controls.Add(Me.lblDescription)
        Me.gcAddNewPool.Controls.Add(Me.btnAdd)
        Me.gcAddNewPool.Controls.Add(Me.cmbFundCode)
        Me.gcAddNewPool.Dock = System.Windows.Forms.DockStyle.Fill
        Me.gcAddNewPool.Location = New System.Drawing.Point(2, 144)
        Me.gcAddNewPool.Name = "gcAddNewPool"
        Me.gcAddNewPool.Size = New System.Drawing.Size(400, 199)
        Me.gcAddNewPool.TabIndex = 11
        Me.gcAddNewPool.Text = "gcAddNewPool"
        '
        'btnSave
        '
        Me.btnSave.Image = My.Resources.Resources.Fendaren_Save
        Me.btnSave.ImageLocation = DevExpress.XtraEditors.ImageLocation.MiddleCenter
        Me.btnSave.Location = New System.Drawing.Point(310, 124)
        Me.btnSave.Name = "btnSave"
        Me.btnSave.Size = New System.Drawing.Size(74, 58)
        Me.btnSave.TabIndex = 10
        Me.btnSave.Text = "btnSave"
        '
        'btnClear
        '
        Me.btnClear.Image = My.Resources.Resources.Fendaren_Clear
        Me.btnClear.ImageLocation = DevExpress.XtraEditors.ImageLocation.MiddleCenter
        Me.btnClear.Location = New System.Drawing.Point(150, 124)
        Me.btnClear.Name = "btnClear"
        Me.btnClear.Size = New System.Drawing.Size(74, 58)
        Me.btnClear.TabIndex = 9
        Me.btnClear.Text = "btnClear"
        '
        'lblPoolName
        '
        Me.lblPoolName.Location = New System.Drawing.Point(21, 35)
        Me.lblPoolName.Name = "lblPoolName"
        Me.lblPoolName.Size = New System.Drawing.Size(57, 13)
        Me.lblPoolName.TabIndex = 1
        Me.lblPoolName.Text = "lblPoolName"
        '
        'lblFundCode
        '
        Me.lblFundCode.Location = New System.Drawing.Point(21, 65)
        Me.lblFundCode.Name = "lblFundCode"
        Me.lblFundCode.Size = New System.Drawing.Size(59, 13)
        Me.lblFundCode.TabIndex = 3
        Me.lblFundCode.Text = "lblFundCode"
        '
        'lblDescription
        '
        Me.lblDescription.Location = New System.Drawing.Point(21, 95)
        Me.lblDescription.Name = "lblDescription"
        Me.lblDescription.Size = New System.Drawing.Size(63, 13)
        Me.lblDescription.TabIndex = 5
        Me.lblDescription.Text = "lblDescription"
        '
        'btnAdd
        '
        Me.btnAdd.Image = My.Resources.Resources.Fendaren_Add
        Me.btnAdd.ImageLocation = DevExpress.XtraEditors.ImageLocation.MiddleCenter
        Me.btnAdd.Location = New System.Drawing.Point(230, 124)
        Me.btnAdd.Name = "btnAdd"
        Me.btnAdd.Size = New System.Drawing.Size(74, 58)
        Me.btnAdd.TabIndex = 8
        Me.btnAdd.Text = "btnAdd"
        '
        'gcPoolID
        '
        Me.gcPoolID.Controls.Add(Me.btnSearch)
        Me.gcPoolID.Controls.Add(Me.lblPoolIDName)
        Me.gcPoolID.Controls.Add(Me.txtPoolIDName)
        Me.gcPoolID.Controls.Add(Me.cmbPoolID)
        Me.gcPoolID.Controls.Add(Me.lblPoolID)
        Me.gcPoolID.Dock = System.Windows.Forms.DockStyle.Top
        Me.gcPoolID.Location = New System.Drawing.Point(2, 2)
        Me.gcPoolID.Name = "gcPoolID"
        Me.gcPoolID.Size = New System.Drawing.Size(400, 142)
        Me.gcPoolID.TabIndex = 10
        Me.gcPoolID.Text = "gcPoolID"
        '
        'btnSearch
        '
        Me.btnSearch.Image = My.Resources.Resources.Fendaren_Search_S
        Me.btnSearch.Location = New System.Drawing.Point(295, 25)
        Me.btnSearch.Name = "btnSearch"
        Me.btnSearch.Size = New System.Drawing.Size(74, 31)
        Me.btnSearch.TabIndex = 3
        Me.btnSearch.Text = "btnSearch"
        '
        'lblPoolIDName
        '
        Me.lblPoolIDName.Location = New System.Drawing.Point(21, 69)
        Me.lblPoolIDName.Name = "lblPoolIDName"
        Me.lblPoolIDName.Size = New System.Drawing.Size(68, 13)
        Me.lblPoolIDName.TabIndex = 9
        Me.lblPoolIDName.Text = "lblPoolIDName"
        '
        'lblPoolID
        '
        Me.lblPoolID.Location = New System.Drawing.Point(21, 36)
        Me.lblPoolID.Name = "lblPoolID"
        Me.lblPoolID.Size = New System.Drawing.Size(41, 13)
        Me.lblPoolID.TabIndex = 7
        Me.lblPoolID.Text = "lblPoolID"
        '
        'gcPoolInfo
        '
        Me.gcPoolInfo.Controls.Add(Me.gcPoolAssigned)
        Me.gcPoolInfo.Dock = System.Windows.Forms.DockStyle.Fill
        Me.gcPoolInfo.Location = New System.Drawing.Point(404, 0)
        Me.gcPoolInfo.Name = "gcPoolInfo"
        Me.gcPoolInfo.Size = New System.Drawing.Size(435, 345)
        Me.gcPoolInfo.TabIndex = 12
        Me.gcPoolInfo.Text = "gcPoolInfo"
        '
        'gcPoolAssigned
        '
        Me.gcPoolAssigned.Dock = System.Windows.Forms.DockStyle.Fill
        Me.gcPoolAssigned.Location = New System.Drawing.Point(2, 21)
        Me.gcPoolAssigned.MainView = Me.gvPoolAssigned
        Me.gcPoolAssigned.Name = "gcPoolAssigned"
        Me.gcPoolAssigned.RepositoryItems.AddRange(New DevExpress.XtraEditors.Repository.RepositoryItem() {Me.RepositoryItemButtonEditDesc})
        Me.gcPoolAssigned.Size = New System.Drawing.Size(431, 322)
        Me.gcPoolAssigned.TabIndex = 13
        Me.gcPoolAssigned.ViewCollection.AddRange(New DevExpress.XtraGrid.Views.Base.BaseView() {Me.gvPoolAssigned})
        '
        'gvPoolAssigned
        '
        Me.gvPoolAssigned.Columns.AddRange(New DevExpress.XtraGrid.Columns.GridColumn() {Me.gccPools, Me.gccFundCode, Me.gccPoolDesc, Me.gccPoolID, Me.gccPoolIDName})
        Me.gvPoolAssigned.GridControl = Me.gcPoolAssigned
        Me.gvPoolAssigned.Name = "gvPoolAssigned"
        Me.gvPoolAssigned.OptionsView.ShowGroupPanel = False
        '
        'gccPools
        '
        Me.gccPools.Caption = "gccPools"
        Me.gccPools.FieldName = "Pools"
        Me.gccPools.Name = "gccPools"
        Me.gccPools.OptionsColumn.AllowEdit = False
        Me.gccPools.OptionsColumn.ReadOnly = True
        Me.gccPools.ToolTip = "Pools"
        Me.gccPools.Visible = True
        Me.gccPools.VisibleIndex = 0
        Me.gccPools.Width = 81
        '
        'gccFundCode
        '
        Me.gccFundCode.Caption = "gccFundCode"
        Me.gccFundCode.FieldName = "qFundCode"
        Me.gccFundCode.Name = "gccFundCode"
        Me.gccFundCode.OptionsColumn.AllowEdit = False
        Me.gccFundCode.OptionsColumn.ReadOnly = True
        Me.gccFundCode.ToolTip = "Fund Code"
        Me.gccFundCode.Visible = True
        Me.gccFundCode.VisibleIndex = 1
        Me.gccFundCode.Width = 108
        '
        'gccPoolDesc
        '
        Me.gccPoolDesc.Caption = "gccPoolDesc"
        Me.gccPoolDesc.FieldName = "Description"
        Me.gccPoolDesc.Name = "gccPoolDesc"
        Me.gccPoolDesc.ShowButtonMode = DevExpress.XtraGrid.Views.Base.ShowButtonModeEnum.ShowAlways
        Me.gccPoolDesc.ToolTip = "Pool's Description"
        Me.gccPoolDesc.Visible = True
        Me.gccPoolDesc.VisibleIndex = 2
        Me.gccPoolDesc.Width = 353
        '
        'gccPoolID
        '
        Me.gccPoolID.Caption = "GridColumn1"
        Me.gccPoolID.FieldName = "qPoolID"
        Me.gccPoolID.Name = "gccPoolID"
        '
        'gccPoolIDName
        '
        Me.gccPoolIDName.Caption = "GridColumn2"
        Me.gccPoolIDName.FieldName = "PoolIDName"
        Me.gccPoolIDName.Name = "gccPoolIDName"
        '
        'RepositoryItemButtonEditDesc
        '
        Me.RepositoryItemButtonEditDesc.AllowNullInput = DevExpress.Utils.DefaultBoolean.[False]
        Me.RepositoryItemButtonEditDesc.AutoHeight = False
        Me.RepositoryItemButtonEditDesc.Name = "RepositoryItemButtonEditDesc"
        '
        'FormACFundPoolAssigned
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(839, 345)
        Me.Controls.Add(Me.gcPoolInfo)
        Me.Controls.Add(Me.PanelControl1)
        Me.Name = "FormACFundPoolAssigned"
        Me.Text = "FormACFundPoolAssigned"
        CType(Me.DvpFundAssigned, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtPoolName.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtPoolIDName.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtPoolDesc.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.cmbFundCode.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.cmbPoolID.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PanelControl1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.PanelControl1.ResumeLayout(False)
        CType(Me.gcAddNewPool, System.ComponentModel.ISupportInitialize).EndInit()
        Me.gcAddNewPool.ResumeLayout(False)
        Me.gcAddNewPool.PerformLayout()
        CType(Me.gcPoolID, System.ComponentModel.ISupportInitialize).EndInit()
        Me.gcPoolID.ResumeLayout(False)
        Me.gcPoolID.PerformLayout()
        CType(Me.gcPoolInfo, System.ComponentModel.ISupportInitialize).EndInit()
        Me.gcPoolInfo.ResumeLayout(False)
        CType(Me.gcPoolAssigned, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.gvPoolAssigned, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.RepositoryItemButtonEditDesc, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents DvpFundAssigned As DevExpress.XtraEditors.DXErrorProvider.DXValidationProvider
    Friend WithEvents PanelControl1 As DevExpress.XtraEditors.PanelControl
    Friend WithEvents gcAddNewPool As DevExpress.XtraEditors.GroupControl
    Friend WithEvents lblPoolName As DevExpress.XtraEditors.LabelControl
    Friend WithEvents txtPoolName As DevExpress.XtraEditors.TextEdit
    Friend WithEvents lblFundCode As DevExpress.XtraEditors.LabelControl
    Friend WithEvents txtPoolDesc As DevExpress.XtraEditors.TextEdit
    Friend WithEvents lblDescription As DevExpress.XtraEditors.LabelControl
    Friend WithEvents btnAdd As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents cmbFundCode As FendarenControls.FendarenLookUpEdit
    Friend WithEvents gcPoolID As DevExpress.XtraEditors.GroupControl
    Friend WithEvents lblPoolIDName As DevExpress.XtraEditors.LabelControl
    Friend WithEvents txtPoolIDName As DevExpress.XtraEditors.TextEdit
    Friend WithEvents cmbPoolID As FendarenControls.FendarenLookUpEdit
    Friend WithEvents gcPoolInfo As DevExpress.XtraEditors.GroupControl
    Friend WithEvents gcPoolAssigned As DevExpress.XtraGrid.GridControl
    Friend WithEvents gvPoolAssigned As DevExpress.XtraGrid.Views.Grid.GridView
    Friend WithEvents gccPools As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents gccFundCode As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents gccPoolDesc As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents RepositoryItemButtonEditDesc As DevExpress.XtraEditors.Repository.RepositoryItemButtonEdit
    Friend WithEvents btnClear As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents btnSearch As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents gccPoolID As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents gccPoolIDName As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents btnSave As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents lblPoolID As DevExpress.XtraEditors.LabelControl
End Class
