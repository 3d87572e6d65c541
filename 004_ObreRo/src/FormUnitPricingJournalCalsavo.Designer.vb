<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class FormUnitPricingJournalCalsavo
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
        Me.components = New System.ComponentModel.Container()
        Dim ConditionValidationRule2 As DevExpress.XtraEditors.DXErrorProvider.ConditionValidationRule = New DevExpress.XtraEditors.DXErrorProvider.ConditionValidationRule()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(FormUnitPricingJournalCalsavo))
        Me.cmbJournalGrp = New DevExpress.XtraEditors.ComboBoxEdit()
        Me.lblJournalGrpID = New DevExpress.XtraEditors.LabelControl()
        Me.grpFilter = New DevExpress.XtraEditors.GroupControl()
        Me.gcUPJournal = New DevExpress.XtraGrid.GridControl()
        Me.gvUPJournal = New DevExpress.XtraGrid.Views.Grid.GridView()
        Me.gccUPricingColName = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.gccGSTFlagField = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.gccDescription = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.gccDebitGLCode = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.cmbGLChart = New DevExpress.XtraEditors.Repository.RepositoryItemLookUpEdit()
        Me.gccCreditGLCode = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.gccGSTDebitGLCode = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.gccGSTCreditGLCode = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.gccSvcNGSTDebitGLCode = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.gccSvcNGSTCreditGLCode = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.ChkGSTFlag = New DevExpress.XtraEditors.Repository.RepositoryItemCheckEdit()
        Me.PanelControl1 = New DevExpress.XtraEditors.PanelControl()
        Me.btnClear = New DevExpress.XtraEditors.SimpleButton()
        Me.BtnSave = New DevExpress.XtraEditors.SimpleButton()
        Me.grpUPJournal = New DevExpress.XtraEditors.GroupControl()
        Me.dvpUPJournal = New DevExpress.XtraEditors.DXErrorProvider.DXValidationProvider(Me.components)
        Me.PnHeader = New DevExpress.XtraEditors.PanelControl()
        Me.LblTitle = New DevExpress.XtraEditors.LabelControl()
        Me.PicHeader = New DevExpress.XtraEditors.PictureEdit()
        CType(Me.cmbJournalGrp.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.grpFilter, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.grpFilter.SuspendLayout()
        CType(Me.gcUPJournal, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.gvUPJournal, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.cmbGLChart, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.ChkGSTFlag, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PanelControl1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.PanelControl1.SuspendLayout()
        CType(Me.grpUPJournal, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.grpUPJournal.SuspendLayout()
        CType(Me.dvpUPJournal, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PnHeader, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.PnHeader.SuspendLayout()
        CType(Me.PicHeader.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'cmbJournalGrp
        '
        Me.cmbJournalGrp.Location = New System.Drawing.Point(126, 32)
        Me.cmbJournalGrp.Name = "cmbJournalGrp"
        Me.cmbJournalGrp.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.cmbJournalGrp.Size = New System.Drawing.Size(222, 20)
        Me.cmbJournalGrp.TabIndex = 1
        ConditionValidationRule2.ConditionOperator = DevExpress.XtraEditors.DXErrorProvider.ConditionOperator.IsNotBlank
        ConditionValidationRule2.ErrorText = "This value is not valid"
        Me.dvpUPJournal.SetValidationRule(Me.cmbJournalGrp, ConditionValidationRule2)
        '
        'lblJournalGrpID
        '
        Me.lblJournalGrpID.Location = New System.Drawing.Point(21, 35)
        Me.lblJournalGrpID.Name = "lblJournalGrpID"
        Me.lblJournalGrpID.Size = New System.Drawing.Size(73, 13)
        Me.lblJournalGrpID.TabIndex = 2
        Me.lblJournalGrpID.Text = "lblJournalGrpID"
        '
        'grpFilter
        '
        Me.grpFilter.Controls.Add(Me.cmbJournalGrp)
        Me.grpFilter.Controls.Add(Me.lblJournalGrpID)
        Me.grpFilter.Dock = System.Windows.Forms.DockStyle.Top
        Me.grpFilter.Location = New System.Drawing.Point(0, 50)
        Me.grpFilter.Name = "grpFilter"
        Me.grpFilter.Size = New System.Drawing.Size(915, 89)
        Me.grpFilter.TabIndex = 4
        Me.grpFilter.Text = "grpFilter"
        '
        'gcUPJournal
        '
        Me.gcUPJournal.Cursor = System.Windows.Forms.Cursors.Default
        Me.gcUPJournal.Dock = System.Windows.Forms.DockStyle.Fill
        Me.gcUPJournal.Location = New System.Drawing.Point(2, 20)
        Me.gcUPJournal.MainView = Me.gvUPJournal
        Me.gcUPJournal.Name = "gcUPJournal"
        Me.gcUPJournal.RepositoryItems.AddRange(New DevExpress.XtraEditors.Repository.RepositoryItem() {Me.cmbGLChart, Me.ChkGSTFlag})
        Me.gcUPJournal.Size = New System.Drawing.Size(911, 339)
        Me.gcUPJournal.TabIndex = 0
        Me.gcUPJournal.ViewCollection.AddRange(New DevExpress.XtraGrid.Views.Base.BaseView() {Me.gvUPJournal})
        '
        'gvUPJournal
        '
        Me.gvUPJournal.Columns.AddRange(New DevExpress.XtraGrid.Columns.GridColumn() {Me.gccUPricingColName, Me.gccGSTFlagField, Me.gccDescription, Me.gccDebitGLCode, Me.gccCreditGLCode, Me.gccGSTDebitGLCode, Me.gccGSTCreditGLCode, Me.gccSvcNGSTDebitGLCode, Me.gccSvcNGSTCreditGLCode})
        Me.gvUPJournal.GridControl = Me.gcUPJournal
        Me.gvUPJournal.Name = "gvUPJournal"
        Me.gvUPJournal.OptionsView.ShowGroupPanel = False
        '
        'gccUPricingColName
        '
        Me.gccUPricingColName.Caption = "gccUPricingColName"
        Me.gccUPricingColName.FieldName = "UPricingColName"
        Me.gccUPricingColName.Name = "gccUPricingColName"
        Me.gccUPricingColName.OptionsColumn.AllowEdit = False
        Me.gccUPricingColName.OptionsColumn.ReadOnly = True
        Me.gccUPricingColName.Visible = True
        Me.gccUPricingColName.VisibleIndex = 0
        '
        'gccGSTFlagField
        '
        Me.gccGSTFlagField.Caption = "gccGSTFlagField"
        Me.gccGSTFlagField.FieldName = "GSTFlagField"
        Me.gccGSTFlagField.Name = "gccGSTFlagField"
        '
        'gccDescription
        '
        Me.gccDescription.AppearanceCell.BackColor = System.Drawing.Color.LightGoldenrodYellow
        Me.gccDescription.AppearanceCell.Options.UseBackColor = True
        Me.gccDescription.Caption = "gccDescription"
        Me.gccDescription.FieldName = "Description"
        Me.gccDescription.Name = "gccDescription"
        Me.gccDescription.Visible = True
        Me.gccDescription.VisibleIndex = 1
        '
        'gccDebitGLCode
        '
        Me.gccDebitGLCode.AppearanceCell.BackColor = System.Drawing.Color.LightGoldenrodYellow
        Me.gccDebitGLCode.AppearanceCell.Options.UseBackColor = True
        Me.gccDebitGLCode.Caption = "gccDebitGLCode"
        Me.gccDebitGLCode.ColumnEdit = Me.cmbGLChart
        Me.gccDebitGLCode.FieldName = "DebitGLCode"
        Me.gccDebitGLCode.Name = "gccDebitGLCode"
        Me.gccDebitGLCode.Visible = True
        Me.gccDebitGLCode.VisibleIndex = 2
        '
        'cmbGLChart
        '
        Me.cmbGLChart.AutoHeight = False
        Me.cmbGLChart.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.cmbGLChart.Name = "cmbGLChart"
        '
        'gccCreditGLCode
        '
        Me.gccCreditGLCode.AppearanceCell.BackColor = System.Drawing.Color.LightGoldenrodYellow
        Me.gccCreditGLCode.AppearanceCell.Options.UseBackColor = True
        Me.gccCreditGLCode.Caption = "gccCreditGLCode"
        Me.gccCreditGLCode.ColumnEdit = Me.cmbGLChart
        Me.gccCreditGLCode.FieldName = "CreditGLCode"
        Me.gccCreditGLCode.Name = "gccCreditGLCode"
        Me.gccCreditGLCode.Visible = True
        Me.gccCreditGLCode.VisibleIndex = 3
        '
        'gccGSTDebitGLCode
        '
        Me.gccGSTDebitGLCode.AppearanceCell.BackColor = System.Drawing.Color.LightGoldenrodYellow
        Me.gccGSTDebitGLCode.AppearanceCell.Options.UseBackColor = True
        Me.gccGSTDebitGLCode.Caption = "gccGSTDebitGLCode"
        Me.gccGSTDebitGLCode.ColumnEdit = Me.cmbGLChart
        Me.gccGSTDebitGLCode.FieldName = "GSTDebitGLCode"
        Me.gccGSTDebitGLCode.Name = "gccGSTDebitGLCode"
        Me.gccGSTDebitGLCode.Visible = True
        Me.gccGSTDebitGLCode.VisibleIndex = 4
        '
        'gccGSTCreditGLCode
        '
        Me.gccGSTCreditGLCode.AppearanceCell.BackColor = System.Drawing.Color.LightGoldenrodYellow
        Me.gccGSTCreditGLCode.AppearanceCell.Options.UseBackColor = True
        Me.gccGSTCreditGLCode.Caption = "gccGSTCreditGLCode"
        Me.gccGSTCreditGLCode.ColumnEdit = Me.cmbGLChart
        Me.gccGSTCreditGLCode.FieldName = "GSTCreditGLCode"
        Me.gccGSTCreditGLCode.Name = "gccGSTCreditGLCode"
        Me.gccGSTCreditGLCode.Visible = True
        Me.gccGSTCreditGLCode.VisibleIndex = 5
        '
        'gccSvcNGSTDebitGLCode
        '
        Me.gccSvcNGSTDebitGLCode.AppearanceCell.BackColor = System.Drawing.Color.LightGoldenrodYellow
        Me.gccSvcNGSTDebitGLCode.AppearanceCell.Options.UseBackColor = True
        Me.gccSvcNGSTDebitGLCode.Caption = "gccSvcNGSTDebitGLCode"
        Me.gccSvcNGSTDebitGLCode.ColumnEdit = Me.cmbGLChart
        Me.gccSvcNGSTDebitGLCode.FieldName = "SvcNGSTDebitGLCode"
        Me.gccSvcNGSTDebitGLCode.Name = "gccSvcNGSTDebitGLCode"
        Me.gccSvcNGSTDebitGLCode.Visible = True
        Me.gccSvcNGSTDebitGLCode.VisibleIndex = 6
        '
        'gccSvcNGSTCreditGLCode
        '
        Me.gccSvcNGSTCreditGLCode.AppearanceCell.BackColor = System.Drawing.Color.LightGoldenrodYellow
        Me.gccSvcNGSTCreditGLCode.AppearanceCell.Options.UseBackColor = True
        Me.gccSvcNGSTCreditGLCode.Caption = "gccSvcNGSTCreditGLCode"
        Me.gccSvcNGSTCreditGLCode.ColumnEdit = Me.cmbGLChart
        Me.gccSvcNGSTCreditGLCode.FieldName = "SvcNGSTCreditGLCode"
        Me.gccSvcNGSTCreditGLCode.Name = "gccSvcNGSTCreditGLCode"
        Me.gccSvcNGSTCreditGLCode.Visible = True
        Me.gccSvcNGSTCreditGLCode.VisibleIndex = 7
        '
        'ChkGSTFlag
        '
        Me.ChkGSTFlag.AutoHeight = False
        Me.ChkGSTFlag.Name = "ChkGSTFlag"
        '
        'PanelControl1
        '
        Me.PanelControl1.Controls.Add(Me.btnClear)
        Me.PanelControl1.Controls.Add(Me.BtnSave)
        Me.PanelControl1.Dock = System.Windows.Forms.DockStyle.Bottom
        Me.PanelControl1.Location = New System.Drawing.Point(0, 500)
        Me.PanelControl1.Name = "PanelControl1"
        Me.PanelControl1.Size = New System.Drawing.Size(915, 72)
        Me.PanelControl1.TabIndex = 6
        '
        'btnClear
        '
        Me.btnClear.Dock = System.Windows.Forms.DockStyle.Right
        Me.btnClear.ImageOptions.Image = CType(resources.GetObject("btnClear.ImageOptions.Image"), System.Drawing.Image)
        Me.btnClear.ImageOptions.Location = DevExpress.XtraEditors.ImageLocation.MiddleLeft
        Me.btnClear.Location = New System.Drawing.Point(713, 2)
        Me.btnClear.Name = "btnClear"
        Me.btnClear.Size = New System.Drawing.Size(100, 68)
        Me.btnClear.TabIndex = 12
        Me.btnClear.Text = "btnClear"
        '
        'BtnSave
        '
        Me.BtnSave.Dock = System.Windows.Forms.DockStyle.Right
        Me.BtnSave.ImageOptions.Image = CType(resources.GetObject("BtnSave.ImageOptions.Image"), System.Drawing.Image)
        Me.BtnSave.ImageOptions.Location = DevExpress.XtraEditors.ImageLocation.MiddleLeft
        Me.BtnSave.Location = New System.Drawing.Point(813, 2)
        Me.BtnSave.Name = "BtnSave"
        Me.BtnSave.Size = New System.Drawing.Size(100, 68)
        Me.BtnSave.TabIndex = 11
        Me.BtnSave.Text = "BtnSave"
        '
        'grpUPJournal
        '
        Me.grpUPJournal.Controls.Add(Me.gcUPJournal)
        Me.grpUPJournal.Dock = System.Windows.Forms.DockStyle.Fill
        Me.grpUPJournal.Location = New System.Drawing.Point(0, 139)
        Me.grpUPJournal.Name = "grpUPJournal"
        Me.grpUPJournal.Size = New System.Drawing.Size(915, 361)
        Me.grpUPJournal.TabIndex = 5
        Me.grpUPJournal.Text = "grpUPJournal"
        '
        'PnHeader
        '
        Me.PnHeader.Controls.Add(Me.LblTitle)
        Me.PnHeader.Controls.Add(Me.PicHeader)
        Me.PnHeader.Dock = System.Windows.Forms.DockStyle.Top
        Me.PnHeader.Location = New System.Drawing.Point(0, 0)
        Me.PnHeader.Name = "PnHeader"
        Me.PnHeader.Size = New System.Drawing.Size(915, 50)
        Me.PnHeader.TabIndex = 64
        '
        'LblTitle
        '
        Me.LblTitle.Location = New System.Drawing.Point(75, 15)
        Me.LblTitle.Name = "LblTitle"
        Me.LblTitle.Size = New System.Drawing.Size(33, 13)
        Me.LblTitle.TabIndex = 3
        Me.LblTitle.Text = "LblTitle"
        '
        'PicHeader
        '
        Me.PicHeader.Cursor = System.Windows.Forms.Cursors.Default
        Me.PicHeader.EditValue = resources.GetObject("PicHeader.EditValue")
        Me.PicHeader.Location = New System.Drawing.Point(25, 5)
        Me.PicHeader.Name = "PicHeader"
        Me.PicHeader.Properties.Appearance.BackColor = System.Drawing.Color.Transparent
        Me.PicHeader.Properties.Appearance.Options.UseBackColor = True
        Me.PicHeader.Properties.BorderStyle = DevExpress.XtraEditors.Controls.BorderStyles.NoBorder
        Me.PicHeader.Properties.ShowCameraMenuItem = DevExpress.XtraEditors.Controls.CameraMenuItemVisibility.Auto
        Me.PicHeader.Size = New System.Drawing.Size(40, 40)
        Me.PicHeader.TabIndex = 0
        '
        'FormUnitPricingJournalCalsavo
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(915, 572)
        Me.Controls.Add(Me.grpUPJournal)
        Me.Controls.Add(Me.grpFilter)
        Me.Controls.Add(Me.PanelControl1)
        Me.Controls.Add(Me.PnHeader)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedSingle
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.MaximizeBox = False
        Me.Name = "FormUnitPricingJournalCalsavo"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "FormUnitPricingJournalCalsavo"
        CType(Me.cmbJournalGrp.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.grpFilter, System.ComponentModel.ISupportInitialize).EndInit()
        Me.grpFilter.ResumeLayout(False)
        Me.grpFilter.PerformLayout()
        CType(Me.gcUPJournal, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.gvUPJournal, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.cmbGLChart, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.ChkGSTFlag, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PanelControl1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.PanelControl1.ResumeLayout(False)
        CType(Me.grpUPJournal, System.ComponentModel.ISupportInitialize).EndInit()
        Me.grpUPJournal.ResumeLayout(False)
        CType(Me.dvpUPJournal, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PnHeader, System.ComponentModel.ISupportInitialize).EndInit()
        Me.PnHeader.ResumeLayout(False)
        Me.PnHeader.PerformLayout()
        CType(Me.PicHeader.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)

    End Sub

    Friend WithEvents cmbJournalGrp As DevExpress.XtraEditors.ComboBoxEdit
    Friend WithEvents lblJournalGrpID As DevExpress.XtraEditors.LabelControl
    Friend WithEvents grpFilter As DevExpress.XtraEditors.GroupControl
    Friend WithEvents gcUPJournal As DevExpress.XtraGrid.GridControl
    Friend WithEvents gvUPJournal As DevExpress.XtraGrid.Views.Grid.GridView
    Friend WithEvents PanelControl1 As DevExpress.XtraEditors.PanelControl
    Friend WithEvents btnClear As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents BtnSave As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents gccUPricingColName As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents gccDebitGLCode As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents gccCreditGLCode As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents gccDescription As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents grpUPJournal As DevExpress.XtraEditors.GroupControl
    Friend WithEvents cmbGLChart As DevExpress.XtraEditors.Repository.RepositoryItemLookUpEdit
    Friend WithEvents ChkGSTFlag As DevExpress.XtraEditors.Repository.RepositoryItemCheckEdit
    Friend WithEvents gccGSTFlagField As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents gccGSTDebitGLCode As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents gccGSTCreditGLCode As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents gccSvcNGSTDebitGLCode As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents gccSvcNGSTCreditGLCode As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents dvpUPJournal As DevExpress.XtraEditors.DXErrorProvider.DXValidationProvider
    Friend WithEvents PnHeader As DevExpress.XtraEditors.PanelControl
    Friend WithEvents LblTitle As DevExpress.XtraEditors.LabelControl
    Friend WithEvents PicHeader As DevExpress.XtraEditors.PictureEdit
End Class
