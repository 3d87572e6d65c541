<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class FormRPTranApprovedTranList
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
        Me.GridApproved = New DevExpress.XtraGrid.GridControl()
        Me.GridViewApproved = New DevExpress.XtraGrid.Views.Grid.GridView()
        Me.PnButton = New DevExpress.XtraEditors.PanelControl()
        Me.BtnReverse = New DevExpress.XtraEditors.SimpleButton()
        Me.BtnClose = New DevExpress.XtraEditors.SimpleButton()
        CType(Me.GridApproved, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.GridViewApproved, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PnButton, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.PnButton.SuspendLayout()
        Me.SuspendLayout()
        '
        'GridApproved
        '
        Me.GridApproved.Dock = System.Windows.Forms.DockStyle.Fill
        Me.GridApproved.Location = New System.Drawing.Point(0, 0)
        Me.GridApproved.MainView = Me.GridViewApproved
        Me.GridApproved.Name = "GridApproved"
        Me.GridApproved.Size = New System.Drawing.Size(784, 411)
        Me.GridApproved.TabIndex = 0
        Me.GridApproved.ViewCollection.AddRange(New DevExpress.XtraGrid.Views.Base.BaseView() {Me.GridViewApproved})
        '
        'GridViewApproved
        '
        Me.GridViewApproved.GridControl = Me.GridApproved
        Me.GridViewApproved.Name = "GridViewApproved"
        Me.GridViewApproved.OptionsBehavior.Editable = False
        Me.GridViewApproved.OptionsView.ShowGroupPanel = False
        '
        'PnButton
        '
        Me.PnButton.Controls.Add(Me.BtnReverse)
        Me.PnButton.Controls.Add(Me.BtnClose)
        Me.PnButton.Dock = System.Windows.Forms.DockStyle.Bottom
        Me.PnButton.Location = New System.Drawing.Point(0, 411)
        Me.PnButton.Name = "PnButton"
        Me.PnButton.Size = New System.Drawing.Size(784, 40)
        Me.PnButton.TabIndex = 1
        '
        'BtnReverse
        '
        Me.BtnReverse.Location = New System.Drawing.Point(616, 8)
        Me.BtnReverse.Name = "BtnReverse"
        Me.BtnReverse.Size = New System.Drawing.Size(75, 25)
        Me.BtnReverse.TabIndex = 0
        Me.BtnReverse.Text = "Reverse"
        '
        'BtnClose
        '
        Me.BtnClose.DialogResult = System.Windows.Forms.DialogResult.Cancel
        Me.BtnClose.Location = New System.Drawing.Point(697, 8)
        Me.BtnClose.Name = "BtnClose"
        Me.BtnClose.Size = New System.Drawing.Size(75, 25)
        Me.BtnClose.TabIndex = 1
        Me.BtnClose.Text = "Close"
        '
        'FormRPTranApprovedTranList
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.CancelButton = Me.BtnClose
        Me.ClientSize = New System.Drawing.Size(784, 451)
        Me.Controls.Add(Me.GridApproved)
        Me.Controls.Add(Me.PnButton)
        Me.MinimizeBox = False
        Me.Name = "FormRPTranApprovedTranList"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterParent
        CType(Me.GridApproved, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.GridViewApproved, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PnButton, System.ComponentModel.ISupportInitialize).EndInit()
        Me.PnButton.ResumeLayout(False)
        Me.ResumeLayout(False)

    End Sub

    Friend WithEvents GridApproved As DevExpress.XtraGrid.GridControl
    Friend WithEvents GridViewApproved As DevExpress.XtraGrid.Views.Grid.GridView
    Friend WithEvents PnButton As DevExpress.XtraEditors.PanelControl
    Friend WithEvents BtnReverse As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents BtnClose As DevExpress.XtraEditors.SimpleButton
End Class
