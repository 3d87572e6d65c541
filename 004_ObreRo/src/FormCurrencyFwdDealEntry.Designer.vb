<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class FormCurrencyFwdDealEntry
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
        Me.PanelControl2 = New DevExpress.XtraEditors.PanelControl()
        Me.lblTradeDate = New DevExpress.XtraEditors.LabelControl()
        Me.dtpTradeDate = New DevExpress.XtraEditors.DateEdit()
        Me.btnList = New DevExpress.XtraEditors.SimpleButton()
        Me.PanelControl1 = New DevExpress.XtraEditors.PanelControl()
        Me.btnSelect = New DevExpress.XtraEditors.SimpleButton()
        Me.gcDeal = New DevExpress.XtraGrid.GridControl()
        Me.gvDeal = New DevExpress.XtraGrid.Views.Grid.GridView()
        Me.gccGroupID = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.gccTrnCode = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.gccFundCode = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.gccCPCode = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.gccCurrencyPair = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.gccHedgeCurr = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.gccFaceValue = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.gccMaturityDate = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.gccUploaded = New DevExpress.XtraGrid.Columns.GridColumn()
        CType(Me.PanelControl2, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.PanelControl2.SuspendLayout()
        CType(Me.dtpTradeDate.Properties.CalendarTimeProperties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.dtpTradeDate.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PanelControl1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.PanelControl1.SuspendLayout()
        CType(Me.gcDeal, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.gvDeal, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'PanelControl2
        '
        Me.PanelControl2.Controls.Add(Me.lblTradeDate)
        Me.PanelControl2.Controls.Add(Me.dtpTradeDate)
        Me.PanelControl2.Controls.Add(Me.btnList)
        Me.PanelControl2.Dock = System.Windows.Forms.DockStyle.Top
        Me.PanelControl2.Location = New System.Drawing.Point(0, 0)
        Me.PanelControl2.Name = "PanelControl2"
        Me.PanelControl2.Size = New System.Drawing.Size(900, 50)
        Me.PanelControl2.TabIndex = 0
        '
        'lblTradeDate
        '
        Me.lblTradeDate.Location = New System.Drawing.Point(10, 17)
        Me.lblTradeDate.Name = "lblTradeDate"
        Me.lblTradeDate.Size = New System.Drawing.Size(80, 13)
        Me.lblTradeDate.TabIndex = 0
        Me.lblTradeDate.Text = "Trade Date"
        '
        'dtpTradeDate
        '
        Me.dtpTradeDate.EditValue = Nothing
        Me.dtpTradeDate.Location = New System.Drawing.Point(95, 14)
        Me.dtpTradeDate.Name = "dtpTradeDate"
        Me.dtpTradeDate.Properties.Appearance.BackColor = System.Drawing.Color.LightGoldenrodYellow
        Me.dtpTradeDate.Properties.Appearance.Options.UseBackColor = True
        Me.dtpTradeDate.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.dtpTradeDate.Properties.CalendarTimeProperties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton()})
        Me.dtpTradeDate.Size = New System.Drawing.Size(120, 20)
        Me.dtpTradeDate.TabIndex = 1
        '
        'btnList
        '
        Me.btnList.Location = New System.Drawing.Point(235, 10)
        Me.btnList.Name = "btnList"
        Me.btnList.Size = New System.Drawing.Size(100, 30)
        Me.btnList.TabIndex = 2
        Me.btnList.Text = "List"
        '
        'PanelControl1
        '
        Me.PanelControl1.Controls.Add(Me.btnSelect)
        Me.PanelControl1.Dock = System.Windows.Forms.DockStyle.Bottom
        Me.PanelControl1.Location = New System.Drawing.Point(0, 400)
        Me.PanelControl1.Name = "PanelControl1"
        Me.PanelControl1.Size = New System.Drawing.Size(900, 50)
        Me.PanelControl1.TabIndex = 2
        '
        'btnSelect
        '
        Me.btnSelect.Dock = System.Windows.Forms.DockStyle.Right
        Me.btnSelect.Location = New System.Drawing.Point(798, 2)
        Me.btnSelect.Name = "btnSelect"
        Me.btnSelect.Size = New System.Drawing.Size(100, 46)
        Me.btnSelect.TabIndex = 0
        Me.btnSelect.Text = "Select"
        '
        'gcDeal
        '
        Me.gcDeal.Dock = System.Windows.Forms.DockStyle.Fill
        Me.gcDeal.Location = New System.Drawing.Point(0, 50)
        Me.gcDeal.MainView = Me.gvDeal
        Me.gcDeal.Name = "gcDeal"
        Me.gcDeal.Size = New System.Drawing.Size(900, 350)
        Me.gcDeal.TabIndex = 1
        Me.gcDeal.ViewCollection.AddRange(New DevExpress.XtraGrid.Views.Base.BaseView() {Me.gvDeal})
        '
        'gvDeal
        '
        Me.gvDeal.Columns.AddRange(New DevExpress.XtraGrid.Columns.GridColumn() {Me.gccGroupID, Me.gccTrnCode, Me.gccFundCode, Me.gccCPCode, Me.gccCurrencyPair, Me.gccHedgeCurr, Me.gccFaceValue, Me.gccMaturityDate, Me.gccUploaded})
        Me.gvDeal.GridControl = Me.gcDeal
        Me.gvDeal.Name = "gvDeal"
        Me.gvDeal.OptionsBehavior.Editable = False
        Me.gvDeal.OptionsFind.AlwaysVisible = True
        Me.gvDeal.OptionsView.ShowGroupPanel = False
        '
        'gccGroupID
        '
        Me.gccGroupID.Caption = "Group ID"
        Me.gccGroupID.FieldName = "qGroupID"
        Me.gccGroupID.Name = "gccGroupID"
        Me.gccGroupID.Visible = True
        Me.gccGroupID.VisibleIndex = 0
        '
        'gccTrnCode
        '
        Me.gccTrnCode.Caption = "Tran Code"
        Me.gccTrnCode.FieldName = "qTrnCode"
        Me.gccTrnCode.Name = "gccTrnCode"
        Me.gccTrnCode.Visible = True
        Me.gccTrnCode.VisibleIndex = 1
        '
        'gccFundCode
        '
        Me.gccFundCode.Caption = "Fund Code"
        Me.gccFundCode.FieldName = "qFundCode"
        Me.gccFundCode.Name = "gccFundCode"
        Me.gccFundCode.Visible = True
        Me.gccFundCode.VisibleIndex = 2
        '
        'gccCPCode
        '
        Me.gccCPCode.Caption = "Counter Party"
        Me.gccCPCode.FieldName = "qCPCode"
        Me.gccCPCode.Name = "gccCPCode"
        Me.gccCPCode.Visible = True
        Me.gccCPCode.VisibleIndex = 3
        '
        'gccCurrencyPair
        '
        Me.gccCurrencyPair.Caption = "Currency Pair"
        Me.gccCurrencyPair.FieldName = "CurrencyPair"
        Me.gccCurrencyPair.Name = "gccCurrencyPair"
        Me.gccCurrencyPair.Visible = True
        Me.gccCurrencyPair.VisibleIndex = 4
        '
        'gccHedgeCurr
        '
        Me.gccHedgeCurr.Caption = "Hedge Currency"
        Me.gccHedgeCurr.FieldName = "DEV_HedgeCurr"
        Me.gccHedgeCurr.Name = "gccHedgeCurr"
        Me.gccHedgeCurr.Visible = True
        Me.gccHedgeCurr.VisibleIndex = 5
        '
        'gccFaceValue
        '
        Me.gccFaceValue.Caption = "Face Value"
        Me.gccFaceValue.DisplayFormat.FormatString = "{0:n}"
        Me.gccFaceValue.DisplayFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.gccFaceValue.FieldName = "DEV_FaceValue"
        Me.gccFaceValue.Name = "gccFaceValue"
        Me.gccFaceValue.Visible = True
        Me.gccFaceValue.VisibleIndex = 6
        '
        'gccMaturityDate
        '
        Me.gccMaturityDate.Caption = "Maturity Date"
        Me.gccMaturityDate.FieldName = "DEV_MaturityDate"
        Me.gccMaturityDate.Name = "gccMaturityDate"
        Me.gccMaturityDate.Visible = True
        Me.gccMaturityDate.VisibleIndex = 7
        '
        'gccUploaded
        '
        Me.gccUploaded.Caption = "Status"
        Me.gccUploaded.FieldName = "Uploaded"
        Me.gccUploaded.Name = "gccUploaded"
        Me.gccUploaded.Visible = True
        Me.gccUploaded.VisibleIndex = 8
        '
        'FormCurrencyFwdDealEntry
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(900, 450)
        Me.Controls.Add(Me.gcDeal)
        Me.Controls.Add(Me.PanelControl1)
        Me.Controls.Add(Me.PanelControl2)
        Me.Name = "FormCurrencyFwdDealEntry"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "Currency Forward Deals"
        CType(Me.PanelControl2, System.ComponentModel.ISupportInitialize).EndInit()
        Me.PanelControl2.ResumeLayout(False)
        Me.PanelControl2.PerformLayout()
        CType(Me.dtpTradeDate.Properties.CalendarTimeProperties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.dtpTradeDate.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PanelControl1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.PanelControl1.ResumeLayout(False)
        CType(Me.gcDeal, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.gvDeal, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)

    End Sub

    Friend WithEvents PanelControl2 As DevExpress.XtraEditors.PanelControl
    Friend WithEvents lblTradeDate As DevExpress.XtraEditors.LabelControl
    Friend WithEvents dtpTradeDate As DevExpress.XtraEditors.DateEdit
    Friend WithEvents btnList As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents PanelControl1 As DevExpress.XtraEditors.PanelControl
    Friend WithEvents btnSelect As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents gcDeal As DevExpress.XtraGrid.GridControl
    Friend WithEvents gvDeal As DevExpress.XtraGrid.Views.Grid.GridView
    Friend WithEvents gccGroupID As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents gccTrnCode As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents gccFundCode As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents gccCPCode As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents gccCurrencyPair As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents gccHedgeCurr As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents gccFaceValue As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents gccMaturityDate As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents gccUploaded As DevExpress.XtraGrid.Columns.GridColumn
End Class
