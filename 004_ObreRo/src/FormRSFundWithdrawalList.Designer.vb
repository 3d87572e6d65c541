<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()>
Partial Class FormRSFundWithdrawalList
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
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(FormRSFundWithdrawalList))
        Dim GridFormatRule1 As DevExpress.XtraGrid.GridFormatRule = New DevExpress.XtraGrid.GridFormatRule()
        Dim FormatConditionRuleValue1 As DevExpress.XtraEditors.FormatConditionRuleValue = New DevExpress.XtraEditors.FormatConditionRuleValue()
        Me.GvColGenerated = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.PnHeader = New DevExpress.XtraEditors.PanelControl()
        Me.LblTitle = New System.Windows.Forms.Label()
        Me.PicHeader = New DevExpress.XtraEditors.PictureEdit()
        Me.GridMain = New DevExpress.XtraGrid.GridControl()
        Me.GridViewMain = New DevExpress.XtraGrid.Views.Grid.GridView()
        Me.GvColFundCode = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.GvColFundName = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.GvColWithdrawalType = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.GvColAmount = New DevExpress.XtraGrid.Columns.GridColumn()
        CType(Me.PnHeader, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.PnHeader.SuspendLayout()
        CType(Me.PicHeader.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.GridMain, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.GridViewMain, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'GvColGenerated
        '
        Me.GvColGenerated.Caption = "Order Generated"
        Me.GvColGenerated.FieldName = "Generated"
        Me.GvColGenerated.Name = "GvColGenerated"
        Me.GvColGenerated.Visible = True
        Me.GvColGenerated.VisibleIndex = 4
        '
        'PnHeader
        '
        Me.PnHeader.Controls.Add(Me.LblTitle)
        Me.PnHeader.Controls.Add(Me.PicHeader)
        Me.PnHeader.Dock = System.Windows.Forms.DockStyle.Top
        Me.PnHeader.Location = New System.Drawing.Point(0, 0)
        Me.PnHeader.Name = "PnHeader"
        Me.PnHeader.Size = New System.Drawing.Size(766, 50)
        Me.PnHeader.TabIndex = 63
        '
        'LblTitle
        '
        Me.LblTitle.AutoSize = True
        Me.LblTitle.Location = New System.Drawing.Point(74, 14)
        Me.LblTitle.Name = "LblTitle"
        Me.LblTitle.Size = New System.Drawing.Size(107, 13)
        Me.LblTitle.TabIndex = 1
        Me.LblTitle.Text = "Fund Withdrawal List"
        '
        'PicHeader
        '
        Me.PicHeader.Cursor = System.Windows.Forms.Cursors.Default
        Me.PicHeader.EditValue = CType(resources.GetObject("PicHeader.EditValue"), Object)
        Me.PicHeader.Location = New System.Drawing.Point(24, 4)
        Me.PicHeader.Name = "PicHeader"
        Me.PicHeader.Properties.Appearance.BackColor = System.Drawing.Color.Transparent
        Me.PicHeader.Properties.Appearance.Options.UseBackColor = True
        Me.PicHeader.Properties.BorderStyle = DevExpress.XtraEditors.Controls.BorderStyles.NoBorder
        Me.PicHeader.Properties.ShowCameraMenuItem = DevExpress.XtraEditors.Controls.CameraMenuItemVisibility.Auto
        Me.PicHeader.Size = New System.Drawing.Size(31, 40)
        Me.PicHeader.TabIndex = 0
        '
        'GridMain
        '
        Me.GridMain.Dock = System.Windows.Forms.DockStyle.Fill
        Me.GridMain.Location = New System.Drawing.Point(0, 50)
        Me.GridMain.MainView = Me.GridViewMain
        Me.GridMain.Name = "GridMain"
        Me.GridMain.Size = New System.Drawing.Size(766, 350)
        Me.GridMain.TabIndex = 64
        Me.GridMain.ViewCollection.AddRange(New DevExpress.XtraGrid.Views.Base.BaseView() {Me.GridViewMain})
        '
        'GridViewMain
        '
        Me.GridViewMain.Columns.AddRange(New DevExpress.XtraGrid.Columns.GridColumn() {Me.GvColFundCode, Me.GvColFundName, Me.GvColWithdrawalType, Me.GvColAmount, Me.GvColGenerated})
        GridFormatRule1.Column = Me.GvColGenerated
        GridFormatRule1.ColumnApplyTo = Me.GvColGenerated
        GridFormatRule1.Name = "YES"
        FormatConditionRuleValue1.Appearance.BackColor = System.Drawing.Color.LightGreen
        FormatConditionRuleValue1.Appearance.Options.UseBackColor = True
        FormatConditionRuleValue1.Condition = DevExpress.XtraEditors.FormatCondition.Equal
        FormatConditionRuleValue1.Value1 = "YES"
        GridFormatRule1.Rule = FormatConditionRuleValue1
        Me.GridViewMain.FormatRules.Add(GridFormatRule1)
        Me.GridViewMain.GridControl = Me.GridMain
        Me.GridViewMain.Name = "GridViewMain"
        Me.GridViewMain.OptionsBehavior.Editable = False
        Me.GridViewMain.OptionsView.ShowGroupPanel = False
        '
        'GvColFundCode
        '
        Me.GvColFundCode.Caption = "Fund Code"
        Me.GvColFundCode.FieldName = "qFundCode"
        Me.GvColFundCode.Name = "GvColFundCode"
        Me.GvColFundCode.Visible = True
        Me.GvColFundCode.VisibleIndex = 0
        '
        'GvColFundName
        '
        Me.GvColFundName.Caption = "Fund Name"
        Me.GvColFundName.FieldName = "FundName"
        Me.GvColFundName.Name = "GvColFundName"
        Me.GvColFundName.Visible = True
        Me.GvColFundName.VisibleIndex = 1
        '
        'GvColWithdrawalType
        '
        Me.GvColWithdrawalType.Caption = "Withdrawal Type"
        Me.GvColWithdrawalType.FieldName = "Type"
        Me.GvColWithdrawalType.Name = "GvColWithdrawalType"
        Me.GvColWithdrawalType.Visible = True
        Me.GvColWithdrawalType.VisibleIndex = 2
        '
        'GvColAmount
        '
        Me.GvColAmount.Caption = "Withdrawal Amount"
        Me.GvColAmount.DisplayFormat.FormatString = "{0:n}"
        Me.GvColAmount.DisplayFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.GvColAmount.FieldName = "GrossProceed"
        Me.GvColAmount.Name = "GvColAmount"
        Me.GvColAmount.Visible = True
        Me.GvColAmount.VisibleIndex = 3
        '
        'FormRSFundWithdrawalList
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(766, 400)
        Me.Controls.Add(Me.GridMain)
        Me.Controls.Add(Me.PnHeader)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedSingle
        Me.IconOptions.ShowIcon = False
        Me.MaximizeBox = False
        Me.Name = "FormRSFundWithdrawalList"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "Fund Withdrawal List"
        CType(Me.PnHeader, System.ComponentModel.ISupportInitialize).EndInit()
        Me.PnHeader.ResumeLayout(False)
        Me.PnHeader.PerformLayout()
        CType(Me.PicHeader.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.GridMain, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.GridViewMain, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)

    End Sub

    Friend WithEvents PnHeader As DevExpress.XtraEditors.PanelControl
    Friend WithEvents LblTitle As Label
    Friend WithEvents PicHeader As DevExpress.XtraEditors.PictureEdit
    Friend WithEvents GridMain As DevExpress.XtraGrid.GridControl
    Friend WithEvents GridViewMain As DevExpress.XtraGrid.Views.Grid.GridView
    Friend WithEvents GvColFundCode As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents GvColWithdrawalType As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents GvColAmount As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents GvColGenerated As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents GvColFundName As DevExpress.XtraGrid.Columns.GridColumn
End Class
