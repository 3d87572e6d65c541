<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class FormLogin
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
        Me.gcLogin = New DevExpress.XtraEditors.GroupControl()
        Me.lblUserName = New DevExpress.XtraEditors.LabelControl()
        Me.txtUserName = New DevExpress.XtraEditors.TextEdit()
        Me.lblPassword = New DevExpress.XtraEditors.LabelControl()
        Me.txtPassword = New System.Windows.Forms.TextBox()
        Me.lblWebService = New DevExpress.XtraEditors.LabelControl()
        Me.txtWebService = New DevExpress.XtraEditors.TextEdit()
        Me.cmbCompany = New DevExpress.XtraEditors.ComboBoxEdit()
        Me.lblMessage = New DevExpress.XtraEditors.LabelControl()
        Me.btnLogin = New DevExpress.XtraEditors.SimpleButton()
        Me.btnExit = New DevExpress.XtraEditors.SimpleButton()
        CType(Me.gcLogin, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.gcLogin.SuspendLayout()
        CType(Me.txtUserName.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtWebService.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.cmbCompany.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'gcLogin
        '
        Me.gcLogin.Controls.Add(Me.lblUserName)
        Me.gcLogin.Controls.Add(Me.txtUserName)
        Me.gcLogin.Controls.Add(Me.lblPassword)
        Me.gcLogin.Controls.Add(Me.txtPassword)
        Me.gcLogin.Controls.Add(Me.lblWebService)
        Me.gcLogin.Controls.Add(Me.txtWebService)
        Me.gcLogin.Controls.Add(Me.cmbCompany)
        Me.gcLogin.Controls.Add(Me.lblMessage)
        Me.gcLogin.Location = New System.Drawing.Point(12, 12)
        Me.gcLogin.Name = "gcLogin"
        Me.gcLogin.Size = New System.Drawing.Size(400, 150)
        Me.gcLogin.TabIndex = 0
        Me.gcLogin.Text = "Please enter your login details"
        '
        'lblUserName
        '
        Me.lblUserName.Location = New System.Drawing.Point(15, 33)
        Me.lblUserName.Name = "lblUserName"
        Me.lblUserName.Size = New System.Drawing.Size(60, 13)
        Me.lblUserName.TabIndex = 0
        Me.lblUserName.Text = "User Name:"
        '
        'txtUserName
        '
        Me.txtUserName.Location = New System.Drawing.Point(120, 30)
        Me.txtUserName.Name = "txtUserName"
        Me.txtUserName.Size = New System.Drawing.Size(265, 20)
        Me.txtUserName.TabIndex = 1
        '
        'lblPassword
        '
        Me.lblPassword.Location = New System.Drawing.Point(15, 59)
        Me.lblPassword.Name = "lblPassword"
        Me.lblPassword.Size = New System.Drawing.Size(50, 13)
        Me.lblPassword.TabIndex = 2
        Me.lblPassword.Text = "Password:"
        '
        'txtPassword
        '
        Me.txtPassword.Location = New System.Drawing.Point(120, 56)
        Me.txtPassword.Name = "txtPassword"
        Me.txtPassword.Size = New System.Drawing.Size(265, 20)
        Me.txtPassword.TabIndex = 3
        Me.txtPassword.UseSystemPasswordChar = True
        '
        'lblWebService
        '
        Me.lblWebService.Location = New System.Drawing.Point(15, 85)
        Me.lblWebService.Name = "lblWebService"
        Me.lblWebService.Size = New System.Drawing.Size(70, 13)
        Me.lblWebService.TabIndex = 4
        Me.lblWebService.Text = "Web Services:"
        '
        'txtWebService
        '
        Me.txtWebService.Location = New System.Drawing.Point(120, 82)
        Me.txtWebService.Name = "txtWebService"
        Me.txtWebService.Size = New System.Drawing.Size(265, 20)
        Me.txtWebService.TabIndex = 5
        '
        'cmbCompany
        '
        Me.cmbCompany.Location = New System.Drawing.Point(120, 82)
        Me.cmbCompany.Name = "cmbCompany"
        Me.cmbCompany.Size = New System.Drawing.Size(265, 20)
        Me.cmbCompany.TabIndex = 5
        Me.cmbCompany.Visible = False
        '
        'lblMessage
        '
        Me.lblMessage.Appearance.ForeColor = System.Drawing.Color.Red
        Me.lblMessage.Location = New System.Drawing.Point(15, 115)
        Me.lblMessage.Name = "lblMessage"
        Me.lblMessage.Size = New System.Drawing.Size(370, 26)
        Me.lblMessage.TabIndex = 6
        '
        'btnLogin
        '
        Me.btnLogin.Location = New System.Drawing.Point(256, 172)
        Me.btnLogin.Name = "btnLogin"
        Me.btnLogin.Size = New System.Drawing.Size(75, 25)
        Me.btnLogin.TabIndex = 1
        Me.btnLogin.Text = "Login"
        '
        'btnExit
        '
        Me.btnExit.DialogResult = System.Windows.Forms.DialogResult.Cancel
        Me.btnExit.Location = New System.Drawing.Point(337, 172)
        Me.btnExit.Name = "btnExit"
        Me.btnExit.Size = New System.Drawing.Size(75, 25)
        Me.btnExit.TabIndex = 2
        Me.btnExit.Text = "Exit"
        '
        'FormLogin
        '
        Me.AcceptButton = Me.btnLogin
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.CancelButton = Me.btnExit
        Me.ClientSize = New System.Drawing.Size(424, 209)
        Me.Controls.Add(Me.gcLogin)
        Me.Controls.Add(Me.btnLogin)
        Me.Controls.Add(Me.btnExit)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedDialog
        Me.MaximizeBox = False
        Me.MinimizeBox = False
        Me.Name = "FormLogin"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "Login"
        CType(Me.gcLogin, System.ComponentModel.ISupportInitialize).EndInit()
        Me.gcLogin.ResumeLayout(False)
        Me.gcLogin.PerformLayout()
        CType(Me.txtUserName.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtWebService.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.cmbCompany.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)

    End Sub

    Friend WithEvents gcLogin As DevExpress.XtraEditors.GroupControl
    Friend WithEvents lblUserName As DevExpress.XtraEditors.LabelControl
    Friend WithEvents txtUserName As DevExpress.XtraEditors.TextEdit
    Friend WithEvents lblPassword As DevExpress.XtraEditors.LabelControl
    Friend WithEvents txtPassword As System.Windows.Forms.TextBox
    Friend WithEvents lblWebService As DevExpress.XtraEditors.LabelControl
    Friend WithEvents txtWebService As DevExpress.XtraEditors.TextEdit
    Friend WithEvents cmbCompany As DevExpress.XtraEditors.ComboBoxEdit
    Friend WithEvents lblMessage As DevExpress.XtraEditors.LabelControl
    Friend WithEvents btnLogin As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents btnExit As DevExpress.XtraEditors.SimpleButton
End Class
