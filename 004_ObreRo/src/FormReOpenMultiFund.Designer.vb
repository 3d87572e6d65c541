<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()>
Partial Class FormReOpenMultiFund
    Inherits DevExpress.XtraEditors.XtraForm

    'Form overrides dispose to clean up the component list.
    <System.Diagnostics.DebuggerNonUserCode()>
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
    <System.Diagnostics.DebuggerStepThrough()>
    Private Sub InitializeComponent()
        Me.gcReOpen = New DevExpress.XtraGrid.GridControl()
        Me.gvReOpen = New DevExpress.XtraGrid.Views.Grid.GridView()
        Me.PnButtons = New DevExpress.XtraEditors.PanelControl()
        Me.BtnReOpen = New DevExpress.XtraEditors.SimpleButton()
        CType(Me.gcReOpen, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.gvReOpen, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PnButtons, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.PnButtons.SuspendLayout()
        Me.SuspendLayout()
        '
        'gcReOpen
        '
        Me.gcReOpen.Dock = System.Windows.Forms.DockStyle.Fill
        Me.gcReOpen.Location = New System.Drawing.Point(0, 0)
        Me.gcReOpen.MainView = Me.gvReOpen
        Me.gcReOpen.Name = "gcReOpen"
        Me.gcReOpen.Size = New System.Drawing.Size(700, 400)
        Me.gcReOpen.TabIndex = 0
        Me.gcReOpen.ViewCollection.AddRange(New DevExpress.XtraGrid.Views.Base.BaseView() {Me.gvReOpen})
        '
        'gvReOpen
        '
        Me.gvReOpen.GridControl = Me.gcReOpen
        Me.gvReOpen.Name = "gvReOpen"
        Me.gvReOpen.OptionsView.ColumnAutoWidth = False
        Me.gvReOpen.OptionsView.ShowGroupPanel = False
        '
        'PnButtons
        '
        Me.PnButtons.Controls.Add(Me.BtnReOpen)
        Me.PnButtons.Dock = System.Windows.Forms.DockStyle.Bottom
        Me.PnButtons.Location = New System.Drawing.Point(0, 360)
        Me.PnButtons.Name = "PnButtons"
        Me.PnButtons.Size = New System.Drawing.Size(700, 40)
        Me.PnButtons.TabIndex = 1
        '
        'BtnReOpen
        '
        Me.BtnReOpen.Location = New System.Drawing.Point(590, 8)
        Me.BtnReOpen.Name = "BtnReOpen"
        Me.BtnReOpen.Size = New System.Drawing.Size(100, 25)
        Me.BtnReOpen.TabIndex = 0
        Me.BtnReOpen.Text = "Re-Open"
        '
        'FormReOpenMultiFund
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(700, 400)
        Me.Controls.Add(Me.gcReOpen)
        Me.Controls.Add(Me.PnButtons)
        Me.Name = "FormReOpenMultiFund"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterParent
        Me.Text = "Re-Open Unit Pricing"
        CType(Me.gcReOpen, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.gvReOpen, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PnButtons, System.ComponentModel.ISupportInitialize).EndInit()
        Me.PnButtons.ResumeLayout(False)
        Me.ResumeLayout(False)

    End Sub

    Friend WithEvents gcReOpen As DevExpress.XtraGrid.GridControl
    Friend WithEvents gvReOpen As DevExpress.XtraGrid.Views.Grid.GridView
    Friend WithEvents PnButtons As DevExpress.XtraEditors.PanelControl
    Friend WithEvents BtnReOpen As DevExpress.XtraEditors.SimpleButton
End Class
