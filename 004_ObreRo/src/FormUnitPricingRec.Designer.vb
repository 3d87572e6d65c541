<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()>
Partial Class FormUnitPricingRec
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
        Me.gcUPRec = New DevExpress.XtraGrid.GridControl()
        Me.gvUPRec = New DevExpress.XtraGrid.Views.Grid.GridView()
        CType(Me.gcUPRec, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.gvUPRec, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'gcUPRec
        '
        Me.gcUPRec.Dock = System.Windows.Forms.DockStyle.Fill
        Me.gcUPRec.Location = New System.Drawing.Point(0, 0)
        Me.gcUPRec.MainView = Me.gvUPRec
        Me.gcUPRec.Name = "gcUPRec"
        Me.gcUPRec.Size = New System.Drawing.Size(900, 220)
        Me.gcUPRec.TabIndex = 0
        Me.gcUPRec.ViewCollection.AddRange(New DevExpress.XtraGrid.Views.Base.BaseView() {Me.gvUPRec})
        '
        'gvUPRec
        '
        Me.gvUPRec.GridControl = Me.gcUPRec
        Me.gvUPRec.Name = "gvUPRec"
        Me.gvUPRec.OptionsView.ColumnAutoWidth = False
        Me.gvUPRec.OptionsView.ShowGroupPanel = False
        '
        'FormUnitPricingRec
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(900, 220)
        Me.Controls.Add(Me.gcUPRec)
        Me.Name = "FormUnitPricingRec"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterParent
        Me.Text = "Unit Pricing Record"
        CType(Me.gcUPRec, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.gvUPRec, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)

    End Sub

    Friend WithEvents gcUPRec As DevExpress.XtraGrid.GridControl
    Friend WithEvents gvUPRec As DevExpress.XtraGrid.Views.Grid.GridView
End Class
