<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()>
Partial Class FormUnitPricingUnitInput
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
        Me.gcUPInput = New DevExpress.XtraGrid.GridControl()
        Me.gvUPInput = New DevExpress.XtraGrid.Views.Grid.GridView()
        CType(Me.gcUPInput, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.gvUPInput, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'gcUPInput
        '
        Me.gcUPInput.Dock = System.Windows.Forms.DockStyle.Fill
        Me.gcUPInput.Location = New System.Drawing.Point(0, 0)
        Me.gcUPInput.MainView = Me.gvUPInput
        Me.gcUPInput.Name = "gcUPInput"
        Me.gcUPInput.Size = New System.Drawing.Size(900, 400)
        Me.gcUPInput.TabIndex = 0
        Me.gcUPInput.ViewCollection.AddRange(New DevExpress.XtraGrid.Views.Base.BaseView() {Me.gvUPInput})
        '
        'gvUPInput
        '
        Me.gvUPInput.GridControl = Me.gcUPInput
        Me.gvUPInput.Name = "gvUPInput"
        Me.gvUPInput.OptionsView.ColumnAutoWidth = False
        Me.gvUPInput.OptionsView.ShowGroupPanel = False
        '
        'FormUnitPricingUnitInput
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(900, 400)
        Me.Controls.Add(Me.gcUPInput)
        Me.Name = "FormUnitPricingUnitInput"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterParent
        Me.Text = "Unit Pricing Input"
        CType(Me.gcUPInput, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.gvUPInput, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)

    End Sub

    Friend WithEvents gcUPInput As DevExpress.XtraGrid.GridControl
    Friend WithEvents gvUPInput As DevExpress.XtraGrid.Views.Grid.GridView
End Class
