<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()>
Partial Class FormUnitPricingMultiOpenState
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
        Me.gcOpenState = New DevExpress.XtraGrid.GridControl()
        Me.gvOpenState = New DevExpress.XtraGrid.Views.Grid.GridView()
        CType(Me.gcOpenState, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.gvOpenState, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'gcOpenState
        '
        Me.gcOpenState.Dock = System.Windows.Forms.DockStyle.Fill
        Me.gcOpenState.Location = New System.Drawing.Point(0, 0)
        Me.gcOpenState.MainView = Me.gvOpenState
        Me.gcOpenState.Name = "gcOpenState"
        Me.gcOpenState.Size = New System.Drawing.Size(500, 300)
        Me.gcOpenState.TabIndex = 0
        Me.gcOpenState.ViewCollection.AddRange(New DevExpress.XtraGrid.Views.Base.BaseView() {Me.gvOpenState})
        '
        'gvOpenState
        '
        Me.gvOpenState.GridControl = Me.gcOpenState
        Me.gvOpenState.Name = "gvOpenState"
        Me.gvOpenState.OptionsView.ColumnAutoWidth = False
        Me.gvOpenState.OptionsView.ShowGroupPanel = False
        '
        'FormUnitPricingMultiOpenState
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(500, 300)
        Me.Controls.Add(Me.gcOpenState)
        Me.Name = "FormUnitPricingMultiOpenState"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterParent
        Me.Text = "Unit Pricing - Multiple Open State"
        CType(Me.gcOpenState, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.gvOpenState, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)

    End Sub

    Friend WithEvents gcOpenState As DevExpress.XtraGrid.GridControl
    Friend WithEvents gvOpenState As DevExpress.XtraGrid.Views.Grid.GridView
End Class
