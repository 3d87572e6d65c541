<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class FormLimitDelegateLimitList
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

    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.GridDelegation = New DevExpress.XtraGrid.GridControl()
        Me.GridViewDelegation = New DevExpress.XtraGrid.Views.Grid.GridView()
        Me.PnEntry = New DevExpress.XtraEditors.PanelControl()
        Me.LblToUser = New DevExpress.XtraEditors.LabelControl()
        Me.CmbToUser = New FendarenControls.FendarenLookUpEdit()
        Me.LblCAClass = New DevExpress.XtraEditors.LabelControl()
        Me.CmbCAClass = New DevExpress.XtraEditors.ComboBoxEdit()
        Me.LblCompany = New DevExpress.XtraEditors.LabelControl()
        Me.CmbCompany = New FendarenControls.FendarenLookUpEdit()
        Me.LblAmount = New DevExpress.XtraEditors.LabelControl()
        Me.CalAmount = New DevExpress.XtraEditors.CalcEdit()
        Me.LblStartDate = New DevExpress.XtraEditors.LabelControl()
        Me.DtStartDate = New DevExpress.XtraEditors.DateEdit()
        Me.LblEndDate = New DevExpress.XtraEditors.LabelControl()
        Me.DtEndDate = New DevExpress.XtraEditors.DateEdit()
        Me.BtnSave = New DevExpress.XtraEditors.SimpleButton()
        Me.BtnClose = New DevExpress.XtraEditors.SimpleButton()
        CType(Me.GridDelegation, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.GridViewDelegation, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PnEntry, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.PnEntry.SuspendLayout()
        CType(Me.CmbToUser.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.CmbCAClass.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.CmbCompany.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.CalAmount.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.DtStartDate.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.DtEndDate.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'GridDelegation
        '
        Me.GridDelegation.Dock = System.Windows.Forms.DockStyle.Fill
        Me.GridDelegation.Location = New System.Drawing.Point(0, 0)
        Me.GridDelegation.MainView = Me.GridViewDelegation
        Me.GridDelegation.Name = "GridDelegation"
        Me.GridDelegation.Size = New System.Drawing.Size(684, 251)
        Me.GridDelegation.TabIndex = 0
        Me.GridDelegation.ViewCollection.AddRange(New DevExpress.XtraGrid.Views.Base.BaseView() {Me.GridViewDelegation})
        '
        'GridViewDelegation
        '
        Me.GridViewDelegation.GridControl = Me.GridDelegation
        Me.GridViewDelegation.Name = "GridViewDelegation"
        Me.GridViewDelegation.OptionsBehavior.Editable = False
        Me.GridViewDelegation.OptionsView.ShowGroupPanel = False
        '
        'PnEntry
        '
        Me.PnEntry.Controls.Add(Me.LblToUser)
        Me.PnEntry.Controls.Add(Me.CmbToUser)
        Me.PnEntry.Controls.Add(Me.LblCAClass)
        Me.PnEntry.Controls.Add(Me.CmbCAClass)
        Me.PnEntry.Controls.Add(Me.LblCompany)
        Me.PnEntry.Controls.Add(Me.CmbCompany)
        Me.PnEntry.Controls.Add(Me.LblAmount)
        Me.PnEntry.Controls.Add(Me.CalAmount)
        Me.PnEntry.Controls.Add(Me.LblStartDate)
        Me.PnEntry.Controls.Add(Me.DtStartDate)
        Me.PnEntry.Controls.Add(Me.LblEndDate)
        Me.PnEntry.Controls.Add(Me.DtEndDate)
        Me.PnEntry.Controls.Add(Me.BtnSave)
        Me.PnEntry.Controls.Add(Me.BtnClose)
        Me.PnEntry.Dock = System.Windows.Forms.DockStyle.Bottom
        Me.PnEntry.Location = New System.Drawing.Point(0, 251)
        Me.PnEntry.Name = "PnEntry"
        Me.PnEntry.Size = New System.Drawing.Size(684, 110)
        Me.PnEntry.TabIndex = 1
        '
        'LblToUser
        '
        Me.LblToUser.Location = New System.Drawing.Point(12, 15)
        Me.LblToUser.Name = "LblToUser"
        Me.LblToUser.TabIndex = 0
        Me.LblToUser.Text = "User ID:"
        '
        'CmbToUser
        '
        Me.CmbToUser.Location = New System.Drawing.Point(92, 12)
        Me.CmbToUser.Name = "CmbToUser"
        Me.CmbToUser.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.CmbToUser.Properties.NullText = ""
        Me.CmbToUser.Size = New System.Drawing.Size(130, 20)
        Me.CmbToUser.TabIndex = 1
        '
        'LblCAClass
        '
        Me.LblCAClass.Location = New System.Drawing.Point(236, 15)
        Me.LblCAClass.Name = "LblCAClass"
        Me.LblCAClass.TabIndex = 2
        Me.LblCAClass.Text = "Category:"
        '
        'CmbCAClass
        '
        Me.CmbCAClass.Location = New System.Drawing.Point(316, 12)
        Me.CmbCAClass.Name = "CmbCAClass"
        Me.CmbCAClass.Properties.Items.AddRange(New Object() {"BND", "CSH", "EQT", "GG", "MMO"})
        Me.CmbCAClass.Properties.TextEditStyle = DevExpress.XtraEditors.Controls.TextEditStyles.DisableTextEditor
        Me.CmbCAClass.Size = New System.Drawing.Size(130, 20)
        Me.CmbCAClass.TabIndex = 3
        '
        'LblCompany
        '
        Me.LblCompany.Location = New System.Drawing.Point(460, 15)
        Me.LblCompany.Name = "LblCompany"
        Me.LblCompany.TabIndex = 4
        Me.LblCompany.Text = "Company ID:"
        '
        'CmbCompany
        '
        Me.CmbCompany.Location = New System.Drawing.Point(540, 12)
        Me.CmbCompany.Name = "CmbCompany"
        Me.CmbCompany.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.CmbCompany.Properties.NullText = ""
        Me.CmbCompany.Size = New System.Drawing.Size(130, 20)
        Me.CmbCompany.TabIndex = 5
        '
        'LblAmount
        '
        Me.LblAmount.Location = New System.Drawing.Point(12, 45)
        Me.LblAmount.Name = "LblAmount"
        Me.LblAmount.TabIndex = 6
        Me.LblAmount.Text = "Amount:"
        '
        'CalAmount
        '
        Me.CalAmount.Location = New System.Drawing.Point(92, 42)
        Me.CalAmount.Name = "CalAmount"
        Me.CalAmount.Size = New System.Drawing.Size(130, 20)
        Me.CalAmount.TabIndex = 7
        '
        'LblStartDate
        '
        Me.LblStartDate.Location = New System.Drawing.Point(236, 45)
        Me.LblStartDate.Name = "LblStartDate"
        Me.LblStartDate.TabIndex = 8
        Me.LblStartDate.Text = "Start Date:"
        '
        'DtStartDate
        '
        Me.DtStartDate.Location = New System.Drawing.Point(316, 42)
        Me.DtStartDate.Name = "DtStartDate"
        Me.DtStartDate.Size = New System.Drawing.Size(130, 20)
        Me.DtStartDate.TabIndex = 9
        '
        'LblEndDate
        '
        Me.LblEndDate.Location = New System.Drawing.Point(460, 45)
        Me.LblEndDate.Name = "LblEndDate"
        Me.LblEndDate.TabIndex = 10
        Me.LblEndDate.Text = "End Date:"
        '
        'DtEndDate
        '
        Me.DtEndDate.Location = New System.Drawing.Point(540, 42)
        Me.DtEndDate.Name = "DtEndDate"
        Me.DtEndDate.Size = New System.Drawing.Size(130, 20)
        Me.DtEndDate.TabIndex = 11
        '
        'BtnSave
        '
        Me.BtnSave.Location = New System.Drawing.Point(516, 78)
        Me.BtnSave.Name = "BtnSave"
        Me.BtnSave.Size = New System.Drawing.Size(75, 25)
        Me.BtnSave.TabIndex = 12
        Me.BtnSave.Text = "Save"
        '
        'BtnClose
        '
        Me.BtnClose.DialogResult = System.Windows.Forms.DialogResult.Cancel
        Me.BtnClose.Location = New System.Drawing.Point(597, 78)
        Me.BtnClose.Name = "BtnClose"
        Me.BtnClose.Size = New System.Drawing.Size(75, 25)
        Me.BtnClose.TabIndex = 13
        Me.BtnClose.Text = "Close"
        '
        'FormLimitDelegateLimitList
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.CancelButton = Me.BtnClose
        Me.ClientSize = New System.Drawing.Size(684, 361)
        Me.Controls.Add(Me.GridDelegation)
        Me.Controls.Add(Me.PnEntry)
        Me.MinimizeBox = False
        Me.Name = "FormLimitDelegateLimitList"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterParent
        CType(Me.GridDelegation, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.GridViewDelegation, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PnEntry, System.ComponentModel.ISupportInitialize).EndInit()
        Me.PnEntry.ResumeLayout(False)
        Me.PnEntry.PerformLayout()
        CType(Me.CmbToUser.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.CmbCAClass.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.CmbCompany.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.CalAmount.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.DtStartDate.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.DtEndDate.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)

    End Sub

    Friend WithEvents GridDelegation As DevExpress.XtraGrid.GridControl
    Friend WithEvents GridViewDelegation As DevExpress.XtraGrid.Views.Grid.GridView
    Friend WithEvents PnEntry As DevExpress.XtraEditors.PanelControl
    Friend WithEvents LblToUser As DevExpress.XtraEditors.LabelControl
    Friend WithEvents CmbToUser As FendarenControls.FendarenLookUpEdit
    Friend WithEvents LblCAClass As DevExpress.XtraEditors.LabelControl
    Friend WithEvents CmbCAClass As DevExpress.XtraEditors.ComboBoxEdit
    Friend WithEvents LblCompany As DevExpress.XtraEditors.LabelControl
    Friend WithEvents CmbCompany As FendarenControls.FendarenLookUpEdit
    Friend WithEvents LblAmount As DevExpress.XtraEditors.LabelControl
    Friend WithEvents CalAmount As DevExpress.XtraEditors.CalcEdit
    Friend WithEvents LblStartDate As DevExpress.XtraEditors.LabelControl
    Friend WithEvents DtStartDate As DevExpress.XtraEditors.DateEdit
    Friend WithEvents LblEndDate As DevExpress.XtraEditors.LabelControl
    Friend WithEvents DtEndDate As DevExpress.XtraEditors.DateEdit
    Friend WithEvents BtnSave As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents BtnClose As DevExpress.XtraEditors.SimpleButton
End Class
