<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class FormFWDTrnListing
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
        Me.lblStartDate = New DevExpress.XtraEditors.LabelControl()
        Me.dtpStartDate = New DevExpress.XtraEditors.DateEdit()
        Me.lblEndDate = New DevExpress.XtraEditors.LabelControl()
        Me.dtpEndDate = New DevExpress.XtraEditors.DateEdit()
        Me.btnList = New DevExpress.XtraEditors.SimpleButton()
        Me.PanelControl1 = New DevExpress.XtraEditors.PanelControl()
        Me.btnSelect = New DevExpress.XtraEditors.SimpleButton()
        Me.gcFWDTrn = New DevExpress.XtraGrid.GridControl()
        Me.gvFWDTrn = New DevExpress.XtraGrid.Views.Grid.GridView()
        Me.gccTrnCode = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.gccEventTrxID = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.gccFundCode = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.gccStockCode = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.gccTradeDate = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.gccMaturityDate = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.gccUnitFaceValue = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.gccRefPrice = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.gccTranPrice = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.gccValCode = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.gccContractNote = New DevExpress.XtraGrid.Columns.GridColumn()
        CType(Me.PanelControl2, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.PanelControl2.SuspendLayout()
        CType(Me.dtpStartDate.Properties.CalendarTimeProperties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.dtpStartDate.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.dtpEndDate.Properties.CalendarTimeProperties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.dtpEndDate.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PanelControl1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.PanelControl1.SuspendLayout()
        CType(Me.gcFWDTrn, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.gvFWDTrn, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'PanelControl2
        '
        Me.PanelControl2.Controls.Add(Me.lblStartDate)
        Me.PanelControl2.Controls.Add(Me.dtpStartDate)
        Me.PanelControl2.Controls.Add(Me.lblEndDate)
        Me.PanelControl2.Controls.Add(Me.dtpEndDate)
        Me.PanelControl2.Controls.Add(Me.btnList)
        Me.PanelControl2.Dock = System.Windows.Forms.DockStyle.Top
        Me.PanelControl2.Location = New System.Drawing.Point(0, 0)
        Me.PanelControl2.Name = "PanelControl2"
        Me.PanelControl2.Size = New System.Drawing.Size(900, 50)
        Me.PanelControl2.TabIndex = 0
        '
        'lblStartDate
        '
        Me.lblStartDate.Location = New System.Drawing.Point(10, 17)
        Me.lblStartDate.Name = "lblStartDate"
        Me.lblStartDate.Size = New System.Drawing.Size(80, 13)
        Me.lblStartDate.TabIndex = 0
        Me.lblStartDate.Text = "From"
        '
        'dtpStartDate
        '
        Me.dtpStartDate.EditValue = Nothing
        Me.dtpStartDate.Location = New System.Drawing.Point(95, 14)
        Me.dtpStartDate.Name = "dtpStartDate"
        Me.dtpStartDate.Properties.Appearance.BackColor = System.Drawing.Color.LightGoldenrodYellow
        Me.dtpStartDate.Properties.Appearance.Options.UseBackColor = True
        Me.dtpStartDate.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.dtpStartDate.Properties.CalendarTimeProperties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton()})
        Me.dtpStartDate.Size = New System.Drawing.Size(120, 20)
        Me.dtpStartDate.TabIndex = 1
        '
        'lblEndDate
        '
        Me.lblEndDate.Location = New System.Drawing.Point(220, 17)
        Me.lblEndDate.Name = "lblEndDate"
        Me.lblEndDate.Size = New System.Drawing.Size(80, 13)
        Me.lblEndDate.TabIndex = 2
        Me.lblEndDate.Text = "To"
        '
        'dtpEndDate
        '
        Me.dtpEndDate.EditValue = Nothing
        Me.dtpEndDate.Location = New System.Drawing.Point(305, 14)
        Me.dtpEndDate.Name = "dtpEndDate"
        Me.dtpEndDate.Properties.Appearance.BackColor = System.Drawing.Color.LightGoldenrodYellow
        Me.dtpEndDate.Properties.Appearance.Options.UseBackColor = True
        Me.dtpEndDate.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.dtpEndDate.Properties.CalendarTimeProperties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton()})
        Me.dtpEndDate.Size = New System.Drawing.Size(120, 20)
        Me.dtpEndDate.TabIndex = 3
        '
        'btnList
        '
        Me.btnList.Location = New System.Drawing.Point(445, 10)
        Me.btnList.Name = "btnList"
        Me.btnList.Size = New System.Drawing.Size(100, 30)
        Me.btnList.TabIndex = 4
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
        'gcFWDTrn
        '
        Me.gcFWDTrn.Dock = System.Windows.Forms.DockStyle.Fill
        Me.gcFWDTrn.Location = New System.Drawing.Point(0, 50)
        Me.gcFWDTrn.MainView = Me.gvFWDTrn
        Me.gcFWDTrn.Name = "gcFWDTrn"
        Me.gcFWDTrn.Size = New System.Drawing.Size(900, 350)
        Me.gcFWDTrn.TabIndex = 1
        Me.gcFWDTrn.ViewCollection.AddRange(New DevExpress.XtraGrid.Views.Base.BaseView() {Me.gvFWDTrn})
        '
        'gvFWDTrn
        '
        Me.gvFWDTrn.Columns.AddRange(New DevExpress.XtraGrid.Columns.GridColumn() {Me.gccTrnCode, Me.gccEventTrxID, Me.gccFundCode, Me.gccStockCode, Me.gccTradeDate, Me.gccMaturityDate, Me.gccUnitFaceValue, Me.gccRefPrice, Me.gccTranPrice, Me.gccValCode, Me.gccContractNote})
        Me.gvFWDTrn.GridControl = Me.gcFWDTrn
        Me.gvFWDTrn.Name = "gvFWDTrn"
        Me.gvFWDTrn.OptionsBehavior.Editable = False
        Me.gvFWDTrn.OptionsFind.AlwaysVisible = True
        Me.gvFWDTrn.OptionsView.ShowGroupPanel = False
        '
        'gccTrnCode
        '
        Me.gccTrnCode.Caption = "Tran Code"
        Me.gccTrnCode.FieldName = "qTrnCode"
        Me.gccTrnCode.Name = "gccTrnCode"
        Me.gccTrnCode.Visible = True
        Me.gccTrnCode.VisibleIndex = 0
        '
        'gccEventTrxID
        '
        Me.gccEventTrxID.Caption = "Transaction ID"
        Me.gccEventTrxID.FieldName = "qEventTrxID"
        Me.gccEventTrxID.Name = "gccEventTrxID"
        Me.gccEventTrxID.Visible = True
        Me.gccEventTrxID.VisibleIndex = 1
        '
        'gccFundCode
        '
        Me.gccFundCode.Caption = "Fund Code"
        Me.gccFundCode.FieldName = "qFundCode"
        Me.gccFundCode.Name = "gccFundCode"
        Me.gccFundCode.Visible = True
        Me.gccFundCode.VisibleIndex = 2
        '
        'gccStockCode
        '
        Me.gccStockCode.Caption = "Stock Code"
        Me.gccStockCode.FieldName = "qStockCode"
        Me.gccStockCode.Name = "gccStockCode"
        Me.gccStockCode.Visible = True
        Me.gccStockCode.VisibleIndex = 3
        '
        'gccTradeDate
        '
        Me.gccTradeDate.Caption = "Trade Date"
        Me.gccTradeDate.FieldName = "TradeDate"
        Me.gccTradeDate.Name = "gccTradeDate"
        Me.gccTradeDate.Visible = True
        Me.gccTradeDate.VisibleIndex = 4
        '
        'gccMaturityDate
        '
        Me.gccMaturityDate.Caption = "Maturity Date"
        Me.gccMaturityDate.FieldName = "MaturityDate"
        Me.gccMaturityDate.Name = "gccMaturityDate"
        Me.gccMaturityDate.Visible = True
        Me.gccMaturityDate.VisibleIndex = 5
        '
        'gccUnitFaceValue
        '
        Me.gccUnitFaceValue.Caption = "Face Value"
        Me.gccUnitFaceValue.DisplayFormat.FormatString = "{0:n}"
        Me.gccUnitFaceValue.DisplayFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.gccUnitFaceValue.FieldName = "UnitFaceValue"
        Me.gccUnitFaceValue.Name = "gccUnitFaceValue"
        Me.gccUnitFaceValue.Visible = True
        Me.gccUnitFaceValue.VisibleIndex = 6
        '
        'gccRefPrice
        '
        Me.gccRefPrice.Caption = "Ref. Price"
        Me.gccRefPrice.FieldName = "fTranRefPrice"
        Me.gccRefPrice.Name = "gccRefPrice"
        Me.gccRefPrice.Visible = True
        Me.gccRefPrice.VisibleIndex = 7
        '
        'gccTranPrice
        '
        Me.gccTranPrice.Caption = "Forward Price"
        Me.gccTranPrice.FieldName = "TranPrice"
        Me.gccTranPrice.Name = "gccTranPrice"
        Me.gccTranPrice.Visible = True
        Me.gccTranPrice.VisibleIndex = 8
        '
        'gccValCode
        '
        Me.gccValCode.Caption = "Valuation Code"
        Me.gccValCode.FieldName = "ValCode"
        Me.gccValCode.Name = "gccValCode"
        Me.gccValCode.Visible = True
        Me.gccValCode.VisibleIndex = 9
        '
        'gccContractNote
        '
        Me.gccContractNote.Caption = "Reference No."
        Me.gccContractNote.FieldName = "ContractNote"
        Me.gccContractNote.Name = "gccContractNote"
        Me.gccContractNote.Visible = True
        Me.gccContractNote.VisibleIndex = 10
        '
        'FormFWDTrnListing
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(900, 450)
        Me.Controls.Add(Me.gcFWDTrn)
        Me.Controls.Add(Me.PanelControl1)
        Me.Controls.Add(Me.PanelControl2)
        Me.Name = "FormFWDTrnListing"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "Currency Forward Transactions"
        CType(Me.PanelControl2, System.ComponentModel.ISupportInitialize).EndInit()
        Me.PanelControl2.ResumeLayout(False)
        Me.PanelControl2.PerformLayout()
        CType(Me.dtpStartDate.Properties.CalendarTimeProperties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.dtpStartDate.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.dtpEndDate.Properties.CalendarTimeProperties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.dtpEndDate.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PanelControl1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.PanelControl1.ResumeLayout(False)
        CType(Me.gcFWDTrn, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.gvFWDTrn, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)

    End Sub

    Friend WithEvents PanelControl2 As DevExpress.XtraEditors.PanelControl
    Friend WithEvents lblStartDate As DevExpress.XtraEditors.LabelControl
    Friend WithEvents dtpStartDate As DevExpress.XtraEditors.DateEdit
    Friend WithEvents lblEndDate As DevExpress.XtraEditors.LabelControl
    Friend WithEvents dtpEndDate As DevExpress.XtraEditors.DateEdit
    Friend WithEvents btnList As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents PanelControl1 As DevExpress.XtraEditors.PanelControl
    Friend WithEvents btnSelect As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents gcFWDTrn As DevExpress.XtraGrid.GridControl
    Friend WithEvents gvFWDTrn As DevExpress.XtraGrid.Views.Grid.GridView
    Friend WithEvents gccTrnCode As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents gccEventTrxID As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents gccFundCode As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents gccStockCode As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents gccTradeDate As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents gccMaturityDate As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents gccUnitFaceValue As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents gccRefPrice As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents gccTranPrice As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents gccValCode As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents gccContractNote As DevExpress.XtraGrid.Columns.GridColumn
End Class
