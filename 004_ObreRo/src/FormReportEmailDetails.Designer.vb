<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class FormReportEmailDetails
    Inherits System.Windows.Forms.Form

    'Form overrides dispose to clean up the component list.
    <System.Diagnostics.DebuggerNonUserCode()> _
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        Try
            If disposing AndAlso components IsNot Nothing Then
                components.Dispose()
            End If
        Finally
            MyBase.Dispose(disposing)
        End Try
    End Sub

    'Required by the Windows Form Designer
    Private components As System.ComponentModel.IContainer

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.components = New System.ComponentModel.Container()
        Me.GroupControl1 = New DevExpress.XtraEditors.GroupControl()
        Me.txtSelectedFile2 = New DevExpress.XtraEditors.ButtonEdit()
        Me.LabelControl4 = New DevExpress.XtraEditors.LabelControl()
        Me.txtSelectedFile = New DevExpress.XtraEditors.ButtonEdit()
        Me.LblAttachement = New DevExpress.XtraEditors.LabelControl()
        Me.txtEmailCc = New DevExpress.XtraEditors.TextEdit()
        Me.LabelControl3 = New DevExpress.XtraEditors.LabelControl()
        Me.btnPreviewEmail = New DevExpress.XtraEditors.SimpleButton()
        Me.btnDownloadReport = New DevExpress.XtraEditors.SimpleButton()
        Me.txtFooter = New DevExpress.XtraEditors.MemoEdit()
        Me.LabelControl2 = New DevExpress.XtraEditors.LabelControl()
        Me.chkSelectAll = New DevExpress.XtraEditors.CheckEdit()
        Me.chkExcludeEmptyClient = New DevExpress.XtraEditors.CheckEdit()
        Me.cblClients = New DevExpress.XtraEditors.CheckedListBoxControl()
        Me.ProgressBar = New DevExpress.XtraEditors.ProgressBarControl()
        Me.LabelProgress = New DevExpress.XtraEditors.LabelControl()
        Me.MmEditBody = New DevExpress.XtraEditors.MemoEdit()
        Me.LabelControl1 = New DevExpress.XtraEditors.LabelControl()
        Me.LblCode = New DevExpress.XtraEditors.LabelControl()
        Me.LblDesc = New DevExpress.XtraEditors.LabelControl()
        Me.TxtSubject = New DevExpress.XtraEditors.TextEdit()
        Me.BtnSend = New DevExpress.XtraEditors.SimpleButton()
        Me.PcHeader = New DevExpress.XtraEditors.PanelControl()
        Me.LblTitle = New DevExpress.XtraEditors.LabelControl()
        Me.ToolTipController1 = New DevExpress.Utils.ToolTipController(Me.components)
        Me.OpenFileDialog1 = New System.Windows.Forms.OpenFileDialog()
        CType(Me.GroupControl1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.GroupControl1.SuspendLayout()
        CType(Me.txtSelectedFile2.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtSelectedFile.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtEmailCc.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtFooter.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.chkSelectAll.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.chkExcludeEmptyClient.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.cblClients, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.ProgressBar.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.MmEditBody.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TxtSubject.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PcHeader, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.PcHeader.SuspendLayout()
        Me.SuspendLayout()
        '
        'GroupControl1
        '
        Me.GroupControl1.Controls.Add(Me.txtSelectedFile2)
        Me.GroupControl1.Controls.Add(Me.LabelControl4)
        Me.GroupControl1.Controls.Add(Me.txtSelectedFile)
        Me.GroupControl1.Controls.Add(Me.LblAttachement)
        Me.GroupControl1.Controls.Add(Me.txtEmailCc)
        Me.GroupControl1.Controls.Add(Me.LabelControl3)
        Me.GroupControl1.Controls.Add(Me.btnPreviewEmail)
        Me.GroupControl1.Controls.Add(Me.btnDownloadReport)
        Me.GroupControl1.Controls.Add(Me.txtFooter)
        Me.GroupControl1.Controls.Add(Me.LabelControl2)
        Me.GroupControl1.Controls.Add(Me.chkSelectAll)
        Me.GroupControl1.Controls.Add(Me.chkExcludeEmptyClient)
        Me.GroupControl1.Controls.Add(Me.cblClients)
        Me.GroupControl1.Controls.Add(Me.ProgressBar)
        Me.GroupControl1.Controls.Add(Me.LabelProgress)
        Me.GroupControl1.Controls.Add(Me.MmEditBody)
        Me.GroupControl1.Controls.Add(Me.LabelControl1)
        Me.GroupControl1.Controls.Add(Me.LblCode)
        Me.GroupControl1.Controls.Add(Me.LblDesc)
        Me.GroupControl1.Controls.Add(Me.TxtSubject)
        Me.GroupControl1.Controls.Add(Me.BtnSend)
        Me.GroupControl1.Dock = System.Windows.Forms.DockStyle.Fill
        Me.GroupControl1.Location = New System.Drawing.Point(0, 73)
        Me.GroupControl1.Margin = New System.Windows.Forms.Padding(4, 2, 4, 2)
        Me.GroupControl1.Name = "GroupControl1"
        Me.GroupControl1.Size = New System.Drawing.Size(872, 605)
        Me.GroupControl1.TabIndex = 15
        Me.GroupControl1.Text = "Emailing Details"
        '
        'txtSelectedFile2
        '
        Me.txtSelectedFile2.Location = New System.Drawing.Point(208, 318)
        Me.txtSelectedFile2.Name = "txtSelectedFile2"
        Me.txtSelectedFile2.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton()})
        Me.txtSelectedFile2.Size = New System.Drawing.Size(628, 22)
        Me.txtSelectedFile2.TabIndex = 89
        '
        'LabelControl4
        '
        Me.LabelControl4.Location = New System.Drawing.Point(40, 318)
        Me.LabelControl4.Margin = New System.Windows.Forms.Padding(4, 2, 4, 2)
        Me.LabelControl4.Name = "LabelControl4"
        Me.LabelControl4.Size = New System.Drawing.Size(103, 16)
        Me.LabelControl4.TabIndex = 88
        Me.LabelControl4.Text = "2nd Attachment : "
        '
        'txtSelectedFile
        '
        Me.txtSelectedFile.Location = New System.Drawing.Point(209, 287)
        Me.txtSelectedFile.Name = "txtSelectedFile"
        Me.txtSelectedFile.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton()})
        Me.txtSelectedFile.Size = New System.Drawing.Size(628, 22)
        Me.txtSelectedFile.TabIndex = 87
        '
        'LblAttachement
        '
        Me.LblAttachement.Location = New System.Drawing.Point(41, 287)
        Me.LblAttachement.Margin = New System.Windows.Forms.Padding(4, 2, 4, 2)
        Me.LblAttachement.Name = "LblAttachement"
        Me.LblAttachement.Size = New System.Drawing.Size(99, 16)
        Me.LblAttachement.TabIndex = 86
        Me.LblAttachement.Text = "1st Attachment : "
        '
        'txtEmailCc
        '
        Me.txtEmailCc.Location = New System.Drawing.Point(209, 252)
        Me.txtEmailCc.Margin = New System.Windows.Forms.Padding(4, 2, 4, 2)
        Me.txtEmailCc.Name = "txtEmailCc"
        Me.txtEmailCc.Properties.Appearance.BackColor = System.Drawing.Color.White
        Me.txtEmailCc.Properties.Appearance.Options.UseBackColor = True
        Me.txtEmailCc.Size = New System.Drawing.Size(628, 22)
        Me.txtEmailCc.TabIndex = 85
        '
        'LabelControl3
        '
        Me.LabelControl3.Location = New System.Drawing.Point(43, 256)
        Me.LabelControl3.Margin = New System.Windows.Forms.Padding(4, 2, 4, 2)
        Me.LabelControl3.Name = "LabelControl3"
        Me.LabelControl3.Size = New System.Drawing.Size(62, 16)
        Me.LabelControl3.TabIndex = 84
        Me.LabelControl3.Text = "Email Cc : "
        '
        'btnPreviewEmail
        '
        Me.btnPreviewEmail.Location = New System.Drawing.Point(209, 522)
        Me.btnPreviewEmail.Margin = New System.Windows.Forms.Padding(4, 2, 4, 2)
        Me.btnPreviewEmail.Name = "btnPreviewEmail"
        Me.btnPreviewEmail.Size = New System.Drawing.Size(163, 47)
        Me.btnPreviewEmail.TabIndex = 82
        Me.btnPreviewEmail.Text = "&Preview Email"
        Me.btnPreviewEmail.ToolTip = "Download reports for selected clients to local for review"
        '
        'btnDownloadReport
        '
        Me.btnDownloadReport.Location = New System.Drawing.Point(443, 523)
        Me.btnDownloadReport.Margin = New System.Windows.Forms.Padding(4, 2, 4, 2)
        Me.btnDownloadReport.Name = "btnDownloadReport"
        Me.btnDownloadReport.Size = New System.Drawing.Size(177, 47)
        Me.btnDownloadReport.TabIndex = 81
        Me.btnDownloadReport.Text = "&Download Reports"
        Me.btnDownloadReport.ToolTip = "Download reports for selected clients to local for review"
        '
        'txtFooter
        '
        Me.txtFooter.EditValue = ""
        Me.txtFooter.Location = New System.Drawing.Point(209, 458)
        Me.txtFooter.Margin = New System.Windows.Forms.Padding(4, 2, 4, 2)
        Me.txtFooter.Name = "txtFooter"
        Me.txtFooter.Properties.Appearance.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtFooter.Properties.Appearance.Options.UseFont = True
        Me.txtFooter.Size = New System.Drawing.Size(628, 50)
        Me.txtFooter.TabIndex = 80
        '
        'LabelControl2
        '
        Me.LabelControl2.Location = New System.Drawing.Point(41, 459)
        Me.LabelControl2.Margin = New System.Windows.Forms.Padding(4, 2, 4, 2)
        Me.LabelControl2.Name = "LabelControl2"
        Me.LabelControl2.Size = New System.Drawing.Size(77, 16)
        Me.LabelControl2.TabIndex = 79
        Me.LabelControl2.Text = "Email Footer:"
        '
        'chkSelectAll
        '
        Me.chkSelectAll.Location = New System.Drawing.Point(43, 71)
        Me.chkSelectAll.Margin = New System.Windows.Forms.Padding(4)
        Me.chkSelectAll.Name = "chkSelectAll"
        Me.chkSelectAll.Properties.Caption = "Check All"
        Me.chkSelectAll.Size = New System.Drawing.Size(100, 21)
        Me.chkSelectAll.TabIndex = 78
        '
        'chkExcludeEmptyClient
        '
        Me.chkExcludeEmptyClient.Location = New System.Drawing.Point(209, 44)
        Me.chkExcludeEmptyClient.Margin = New System.Windows.Forms.Padding(3, 2, 3, 2)
        Me.chkExcludeEmptyClient.Name = "chkExcludeEmptyClient"
        Me.chkExcludeEmptyClient.Properties.Caption = "Exclude Client Without Records"
        Me.chkExcludeEmptyClient.Size = New System.Drawing.Size(232, 21)
        Me.chkExcludeEmptyClient.TabIndex = 77
        '
        'cblClients
        '
        Me.cblClients.Location = New System.Drawing.Point(209, 74)
        Me.cblClients.Margin = New System.Windows.Forms.Padding(4)
        Me.cblClients.Name = "cblClients"
        Me.cblClients.Size = New System.Drawing.Size(628, 139)
        Me.cblClients.TabIndex = 76
        '
        'ProgressBar
        '
        Me.ProgressBar.Dock = System.Windows.Forms.DockStyle.Bottom
        Me.ProgressBar.Location = New System.Drawing.Point(2, 586)
        Me.ProgressBar.Margin = New System.Windows.Forms.Padding(4)
        Me.ProgressBar.Name = "ProgressBar"
        Me.ProgressBar.Size = New System.Drawing.Size(868, 17)
        Me.ProgressBar.TabIndex = 75
        '
        'LabelProgress
        '
        Me.LabelProgress.Location = New System.Drawing.Point(13, 539)
        Me.LabelProgress.Margin = New System.Windows.Forms.Padding(4, 2, 4, 2)
        Me.LabelProgress.Name = "LabelProgress"
        Me.LabelProgress.Size = New System.Drawing.Size(20, 16)
        Me.LabelProgress.TabIndex = 74
        Me.LabelProgress.Text = "....."
        '
        'MmEditBody
        '
        Me.MmEditBody.EditValue = "Warm Regards, "
        Me.MmEditBody.Location = New System.Drawing.Point(209, 346)
        Me.MmEditBody.Margin = New System.Windows.Forms.Padding(4, 2, 4, 2)
        Me.MmEditBody.Name = "MmEditBody"
        Me.MmEditBody.Properties.Appearance.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.MmEditBody.Properties.Appearance.Options.UseFont = True
        Me.MmEditBody.Size = New System.Drawing.Size(628, 105)
        Me.MmEditBody.TabIndex = 18
        '
        'LabelControl1
        '
        Me.LabelControl1.Location = New System.Drawing.Point(41, 347)
        Me.LabelControl1.Margin = New System.Windows.Forms.Padding(4, 2, 4, 2)
        Me.LabelControl1.Name = "LabelControl1"
        Me.LabelControl1.Size = New System.Drawing.Size(67, 16)
        Me.LabelControl1.TabIndex = 17
        Me.LabelControl1.Text = "Email Body:"
        '
        'LblCode
        '
        Me.LblCode.Location = New System.Drawing.Point(43, 47)
        Me.LblCode.Margin = New System.Windows.Forms.Padding(4, 2, 4, 2)
        Me.LblCode.Name = "LblCode"
        Me.LblCode.Size = New System.Drawing.Size(134, 16)
        Me.LblCode.TabIndex = 6
        Me.LblCode.Text = "Email To (Client Code):"
        '
        'LblDesc
        '
        Me.LblDesc.Location = New System.Drawing.Point(41, 222)
        Me.LblDesc.Margin = New System.Windows.Forms.Padding(4, 2, 4, 2)
        Me.LblDesc.Name = "LblDesc"
        Me.LblDesc.Size = New System.Drawing.Size(48, 16)
        Me.LblDesc.TabIndex = 7
        Me.LblDesc.Text = "Subject:"
        '
        'TxtSubject
        '
        Me.TxtSubject.Location = New System.Drawing.Point(209, 219)
        Me.TxtSubject.Margin = New System.Windows.Forms.Padding(4, 2, 4, 2)
        Me.TxtSubject.Name = "TxtSubject"
        Me.TxtSubject.Properties.Appearance.BackColor = System.Drawing.Color.LightGoldenrodYellow
        Me.TxtSubject.Properties.Appearance.Options.UseBackColor = True
        Me.TxtSubject.Size = New System.Drawing.Size(628, 22)
        Me.TxtSubject.TabIndex = 9
        '
        'BtnSend
        '
        Me.BtnSend.Location = New System.Drawing.Point(685, 523)
        Me.BtnSend.Margin = New System.Windows.Forms.Padding(4, 2, 4, 2)
        Me.BtnSend.Name = "BtnSend"
        Me.BtnSend.Size = New System.Drawing.Size(152, 47)
        Me.BtnSend.TabIndex = 5
        Me.BtnSend.Text = "&Send"
        Me.BtnSend.ToolTip = "Send email with report attached to selected clients"
        '
        'PcHeader
        '
        Me.PcHeader.Controls.Add(Me.LblTitle)
        Me.PcHeader.Dock = System.Windows.Forms.DockStyle.Top
        Me.PcHeader.Location = New System.Drawing.Point(0, 0)
        Me.PcHeader.Margin = New System.Windows.Forms.Padding(4, 2, 4, 2)
        Me.PcHeader.Name = "PcHeader"
        Me.PcHeader.Size = New System.Drawing.Size(872, 73)
        Me.PcHeader.TabIndex = 14
        '
        'LblTitle
        '
        Me.LblTitle.Appearance.Font = New System.Drawing.Font("Segoe UI Light", 12.0!, System.Drawing.FontStyle.Italic, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LblTitle.Appearance.Options.UseFont = True
        Me.LblTitle.Location = New System.Drawing.Point(19, 11)
        Me.LblTitle.Margin = New System.Windows.Forms.Padding(4, 2, 4, 2)
        Me.LblTitle.Name = "LblTitle"
        Me.LblTitle.Size = New System.Drawing.Size(70, 28)
        Me.LblTitle.TabIndex = 1
        Me.LblTitle.Text = "Emailing"
        '
        'OpenFileDialog1
        '
        Me.OpenFileDialog1.FileName = "OpenFileDialog1"
        '
        'FormReportEmailDetails
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(8.0!, 16.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(872, 678)
        Me.Controls.Add(Me.GroupControl1)
        Me.Controls.Add(Me.PcHeader)
        Me.Name = "FormReportEmailDetails"
        Me.Text = "FormReportEmailDetails"
        CType(Me.GroupControl1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.GroupControl1.ResumeLayout(False)
        Me.GroupControl1.PerformLayout()
        CType(Me.txtSelectedFile2.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtSelectedFile.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtEmailCc.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtFooter.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.chkSelectAll.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.chkExcludeEmptyClient.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.cblClients, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.ProgressBar.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.MmEditBody.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TxtSubject.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PcHeader, System.ComponentModel.ISupportInitialize).EndInit()
        Me.PcHeader.ResumeLayout(False)
        Me.PcHeader.PerformLayout()
        Me.ResumeLayout(False)

    End Sub

    Friend WithEvents GroupControl1 As DevExpress.XtraEditors.GroupControl
    Friend WithEvents txtEmailCc As DevExpress.XtraEditors.TextEdit
    Friend WithEvents LabelControl3 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents btnPreviewEmail As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents btnDownloadReport As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents txtFooter As DevExpress.XtraEditors.MemoEdit
    Friend WithEvents LabelControl2 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents chkSelectAll As DevExpress.XtraEditors.CheckEdit
    Friend WithEvents chkExcludeEmptyClient As DevExpress.XtraEditors.CheckEdit
    Friend WithEvents cblClients As DevExpress.XtraEditors.CheckedListBoxControl
    Friend WithEvents ProgressBar As DevExpress.XtraEditors.ProgressBarControl
    Friend WithEvents LabelProgress As DevExpress.XtraEditors.LabelControl
    Friend WithEvents MmEditBody As DevExpress.XtraEditors.MemoEdit
    Friend WithEvents LabelControl1 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents LblCode As DevExpress.XtraEditors.LabelControl
    Friend WithEvents LblDesc As DevExpress.XtraEditors.LabelControl
    Friend WithEvents TxtSubject As DevExpress.XtraEditors.TextEdit
    Friend WithEvents BtnSend As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents PcHeader As DevExpress.XtraEditors.PanelControl
    Friend WithEvents LblTitle As DevExpress.XtraEditors.LabelControl
    Friend WithEvents ToolTipController1 As DevExpress.Utils.ToolTipController
    Friend WithEvents LblAttachement As DevExpress.XtraEditors.LabelControl
    Friend WithEvents OpenFileDialog1 As OpenFileDialog
    Friend WithEvents txtSelectedFile As DevExpress.XtraEditors.ButtonEdit
    Friend WithEvents txtSelectedFile2 As DevExpress.XtraEditors.ButtonEdit
    Friend WithEvents LabelControl4 As DevExpress.XtraEditors.LabelControl
End Class
