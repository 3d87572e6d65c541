<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class FormCurrencyPairCalsavo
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
        Me.lblCurrency1 = New DevExpress.XtraEditors.LabelControl()
        Me.cmbCurrency1 = New FendarenControls.FendarenLookUpEdit()
        Me.lblCurrency2 = New DevExpress.XtraEditors.LabelControl()
        Me.cmbCurrency2 = New FendarenControls.FendarenLookUpEdit()
        Me.lblCurrencyName = New DevExpress.XtraEditors.LabelControl()
        Me.txtCurrencyName = New DevExpress.XtraEditors.TextEdit()
        Me.btnSave = New DevExpress.XtraEditors.SimpleButton()
        CType(Me.cmbCurrency1.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.cmbCurrency2.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtCurrencyName.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'lblCurrency1
        '
        Me.lblCurrency1.Location = New System.Drawing.Point(20, 23)
        Me.lblCurrency1.Name = "lblCurrency1"
        Me.lblCurrency1.Size = New System.Drawing.Size(100, 13)
        Me.lblCurrency1.TabIndex = 0
        Me.lblCurrency1.Text = "First Currency"
        '
        'cmbCurrency1
        '
        Me.cmbCurrency1.Location = New System.Drawing.Point(130, 20)
        Me.cmbCurrency1.Name = "cmbCurrency1"
        Me.cmbCurrency1.Properties.Appearance.BackColor = System.Drawing.Color.LightGoldenrodYellow
        Me.cmbCurrency1.Properties.Appearance.Options.UseBackColor = True
        Me.cmbCurrency1.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.cmbCurrency1.Properties.NullText = ""
        Me.cmbCurrency1.Size = New System.Drawing.Size(200, 20)
        Me.cmbCurrency1.TabIndex = 1
        '
        'lblCurrency2
        '
        Me.lblCurrency2.Location = New System.Drawing.Point(20, 53)
        Me.lblCurrency2.Name = "lblCurrency2"
        Me.lblCurrency2.Size = New System.Drawing.Size(100, 13)
        Me.lblCurrency2.TabIndex = 2
        Me.lblCurrency2.Text = "Second Currency"
        '
        'cmbCurrency2
        '
        Me.cmbCurrency2.Location = New System.Drawing.Point(130, 50)
        Me.cmbCurrency2.Name = "cmbCurrency2"
        Me.cmbCurrency2.Properties.Appearance.BackColor = System.Drawing.Color.LightGoldenrodYellow
        Me.cmbCurrency2.Properties.Appearance.Options.UseBackColor = True
        Me.cmbCurrency2.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.cmbCurrency2.Properties.NullText = ""
        Me.cmbCurrency2.Size = New System.Drawing.Size(200, 20)
        Me.cmbCurrency2.TabIndex = 3
        '
        'lblCurrencyName
        '
        Me.lblCurrencyName.Location = New System.Drawing.Point(20, 83)
        Me.lblCurrencyName.Name = "lblCurrencyName"
        Me.lblCurrencyName.Size = New System.Drawing.Size(100, 13)
        Me.lblCurrencyName.TabIndex = 4
        Me.lblCurrencyName.Text = "Description"
        '
        'txtCurrencyName
        '
        Me.txtCurrencyName.Location = New System.Drawing.Point(130, 80)
        Me.txtCurrencyName.Name = "txtCurrencyName"
        Me.txtCurrencyName.Properties.Appearance.BackColor = System.Drawing.Color.LightGoldenrodYellow
        Me.txtCurrencyName.Properties.Appearance.Options.UseBackColor = True
        Me.txtCurrencyName.Size = New System.Drawing.Size(200, 20)
        Me.txtCurrencyName.TabIndex = 5
        '
        'btnSave
        '
        Me.btnSave.Location = New System.Drawing.Point(230, 115)
        Me.btnSave.Name = "btnSave"
        Me.btnSave.Size = New System.Drawing.Size(100, 30)
        Me.btnSave.TabIndex = 6
        Me.btnSave.Text = "Save"
        '
        'FormCurrencyPairCalsavo
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(350, 160)
        Me.Controls.Add(Me.lblCurrency1)
        Me.Controls.Add(Me.cmbCurrency1)
        Me.Controls.Add(Me.lblCurrency2)
        Me.Controls.Add(Me.cmbCurrency2)
        Me.Controls.Add(Me.lblCurrencyName)
        Me.Controls.Add(Me.txtCurrencyName)
        Me.Controls.Add(Me.btnSave)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedSingle
        Me.MaximizeBox = False
        Me.Name = "FormCurrencyPairCalsavo"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "New Currency Pair"
        CType(Me.cmbCurrency1.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.cmbCurrency2.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtCurrencyName.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub

    Friend WithEvents lblCurrency1 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents cmbCurrency1 As FendarenControls.FendarenLookUpEdit
    Friend WithEvents lblCurrency2 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents cmbCurrency2 As FendarenControls.FendarenLookUpEdit
    Friend WithEvents lblCurrencyName As DevExpress.XtraEditors.LabelControl
    Friend WithEvents txtCurrencyName As DevExpress.XtraEditors.TextEdit
    Friend WithEvents btnSave As DevExpress.XtraEditors.SimpleButton
End Class
