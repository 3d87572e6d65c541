<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class FormOnePortFolioMain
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
        Me.components = New System.ComponentModel.Container()
        Me.tvMenu = New System.Windows.Forms.TreeView()
        Me.tcScreens = New DevExpress.XtraTab.XtraTabControl()
        Me.tmrIdle = New System.Windows.Forms.Timer(Me.components)
        CType(Me.tcScreens, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'tvMenu
        '
        Me.tvMenu.Dock = System.Windows.Forms.DockStyle.Left
        Me.tvMenu.HideSelection = False
        Me.tvMenu.Location = New System.Drawing.Point(0, 0)
        Me.tvMenu.Name = "tvMenu"
        Me.tvMenu.Size = New System.Drawing.Size(220, 700)
        Me.tvMenu.TabIndex = 0
        '
        'tcScreens
        '
        Me.tcScreens.Dock = System.Windows.Forms.DockStyle.Fill
        Me.tcScreens.Location = New System.Drawing.Point(220, 0)
        Me.tcScreens.Name = "tcScreens"
        Me.tcScreens.Size = New System.Drawing.Size(804, 700)
        Me.tcScreens.TabIndex = 1
        '
        'tmrIdle
        '
        Me.tmrIdle.Interval = 60000
        '
        'FormOnePortFolioMain
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(1024, 700)
        Me.Controls.Add(Me.tcScreens)
        Me.Controls.Add(Me.tvMenu)
        Me.Name = "FormOnePortFolioMain"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "Back end"
        CType(Me.tcScreens, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)

    End Sub

    Friend WithEvents tvMenu As System.Windows.Forms.TreeView
    Friend WithEvents tcScreens As DevExpress.XtraTab.XtraTabControl
    Friend WithEvents tmrIdle As System.Windows.Forms.Timer
End Class
