<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()>
Partial Class FormUnitPricingPayment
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
        Me.gcUPPayment = New DevExpress.XtraGrid.GridControl()
        Me.gvUPPayment = New DevExpress.XtraGrid.Views.Grid.GridView()
        CType(Me.gcUPPayment, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.gvUPPayment, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'gcUPPayment
        '
        Me.gcUPPayment.Dock = System.Windows.Forms.DockStyle.Fill
        Me.gcUPPayment.Location = New System.Drawing.Point(0, 0)
        Me.gcUPPayment.MainView = Me.gvUPPayment
        Me.gcUPPayment.Name = "gcUPPayment"
        Me.gcUPPayment.Size = New System.Drawing.Size(900, 400)
        Me.gcUPPayment.TabIndex = 0
        Me.gcUPPayment.ViewCollection.AddRange(New DevExpress.XtraGrid.Views.Base.BaseView() {Me.gvUPPayment})
        '
        'gvUPPayment
        '
        Me.gvUPPayment.GridControl = Me.gcUPPayment
        Me.gvUPPayment.Name = "gvUPPayment"
        Me.gvUPPayment.OptionsView.ColumnAutoWidth = False
        Me.gvUPPayment.OptionsView.ShowGroupPanel = False
        '
        'FormUnitPricingPayment
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(900, 400)
        Me.Controls.Add(Me.gcUPPayment)
        Me.Name = "FormUnitPricingPayment"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterParent
        Me.Text = "Unit Pricing Payment"
        CType(Me.gcUPPayment, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.gvUPPayment, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)

    End Sub

    Friend WithEvents gcUPPayment As DevExpress.XtraGrid.GridControl
    Friend WithEvents gvUPPayment As DevExpress.XtraGrid.Views.Grid.GridView
End Class
