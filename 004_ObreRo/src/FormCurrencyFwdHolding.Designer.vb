<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class FormCurrencyFwdHolding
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
        Me.PanelControl1 = New DevExpress.XtraEditors.PanelControl()
        Me.btnSelect = New DevExpress.XtraEditors.SimpleButton()
        Me.gcHolding = New DevExpress.XtraGrid.GridControl()
        Me.gvHolding = New DevExpress.XtraGrid.Views.Grid.GridView()
        Me.gccFundCode = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.gccStockCode = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.gccMasterID = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.gccParcelID = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.gccUnitFaceValue = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.gccPurchaseDate = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.gccMaturityDate = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.gccRefPrice = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.gccValCode = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.gccContractNote = New DevExpress.XtraGrid.Columns.GridColumn()
        CType(Me.PanelControl1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.PanelControl1.SuspendLayout()
        CType(Me.gcHolding, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.gvHolding, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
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
        'gcHolding
        '
        Me.gcHolding.Dock = System.Windows.Forms.DockStyle.Fill
        Me.gcHolding.Location = New System.Drawing.Point(0, 0)
        Me.gcHolding.MainView = Me.gvHolding
        Me.gcHolding.Name = "gcHolding"
        Me.gcHolding.Size = New System.Drawing.Size(900, 400)
        Me.gcHolding.TabIndex = 1
        Me.gcHolding.ViewCollection.AddRange(New DevExpress.XtraGrid.Views.Base.BaseView() {Me.gvHolding})
        '
        'gvHolding
        '
        Me.gvHolding.Columns.AddRange(New DevExpress.XtraGrid.Columns.GridColumn() {Me.gccFundCode, Me.gccStockCode, Me.gccMasterID, Me.gccParcelID, Me.gccUnitFaceValue, Me.gccPurchaseDate, Me.gccMaturityDate, Me.gccRefPrice, Me.gccValCode, Me.gccContractNote})
        Me.gvHolding.GridControl = Me.gcHolding
        Me.gvHolding.Name = "gvHolding"
        Me.gvHolding.OptionsBehavior.Editable = False
        Me.gvHolding.OptionsFind.AlwaysVisible = True
        Me.gvHolding.OptionsSelection.MultiSelectMode = DevExpress.XtraGrid.Views.Grid.GridMultiSelectMode.CheckBoxRowSelect
        Me.gvHolding.OptionsView.ShowGroupPanel = False
        '
        'gccFundCode
        '
        Me.gccFundCode.Caption = "Fund Code"
        Me.gccFundCode.FieldName = "qFundCode"
        Me.gccFundCode.Name = "gccFundCode"
        Me.gccFundCode.Visible = True
        Me.gccFundCode.VisibleIndex = 0
        '
        'gccStockCode
        '
        Me.gccStockCode.Caption = "Stock Code"
        Me.gccStockCode.FieldName = "qStockCode"
        Me.gccStockCode.Name = "gccStockCode"
        Me.gccStockCode.Visible = True
        Me.gccStockCode.VisibleIndex = 1
        '
        'gccMasterID
        '
        Me.gccMasterID.Caption = "Master ID"
        Me.gccMasterID.FieldName = "qMasterID"
        Me.gccMasterID.Name = "gccMasterID"
        Me.gccMasterID.Visible = True
        Me.gccMasterID.VisibleIndex = 2
        '
        'gccParcelID
        '
        Me.gccParcelID.Caption = "Parcel ID"
        Me.gccParcelID.FieldName = "ParcelID"
        Me.gccParcelID.Name = "gccParcelID"
        Me.gccParcelID.Visible = True
        Me.gccParcelID.VisibleIndex = 3
        '
        'gccUnitFaceValue
        '
        Me.gccUnitFaceValue.Caption = "Face Value"
        Me.gccUnitFaceValue.DisplayFormat.FormatString = "{0:n}"
        Me.gccUnitFaceValue.DisplayFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.gccUnitFaceValue.FieldName = "UnitFaceValue"
        Me.gccUnitFaceValue.Name = "gccUnitFaceValue"
        Me.gccUnitFaceValue.Visible = True
        Me.gccUnitFaceValue.VisibleIndex = 4
        '
        'gccPurchaseDate
        '
        Me.gccPurchaseDate.Caption = "Purchase Date"
        Me.gccPurchaseDate.FieldName = "PurchaseDate"
        Me.gccPurchaseDate.Name = "gccPurchaseDate"
        Me.gccPurchaseDate.Visible = True
        Me.gccPurchaseDate.VisibleIndex = 5
        '
        'gccMaturityDate
        '
        Me.gccMaturityDate.Caption = "Maturity Date"
        Me.gccMaturityDate.FieldName = "MaturityDate"
        Me.gccMaturityDate.Name = "gccMaturityDate"
        Me.gccMaturityDate.Visible = True
        Me.gccMaturityDate.VisibleIndex = 6
        '
        'gccRefPrice
        '
        Me.gccRefPrice.Caption = "Ref. Price"
        Me.gccRefPrice.FieldName = "fRefPrice"
        Me.gccRefPrice.Name = "gccRefPrice"
        Me.gccRefPrice.Visible = True
        Me.gccRefPrice.VisibleIndex = 7
        '
        'gccValCode
        '
        Me.gccValCode.Caption = "Valuation Code"
        Me.gccValCode.FieldName = "ValCode"
        Me.gccValCode.Name = "gccValCode"
        Me.gccValCode.Visible = True
        Me.gccValCode.VisibleIndex = 8
        '
        'gccContractNote
        '
        Me.gccContractNote.Caption = "Reference No."
        Me.gccContractNote.FieldName = "ContractNote"
        Me.gccContractNote.Name = "gccContractNote"
        Me.gccContractNote.Visible = True
        Me.gccContractNote.VisibleIndex = 9
        '
        'FormCurrencyFwdHolding
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(900, 450)
        Me.Controls.Add(Me.gcHolding)
        Me.Controls.Add(Me.PanelControl1)
        Me.Name = "FormCurrencyFwdHolding"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "Currency Forward Holdings"
        CType(Me.PanelControl1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.PanelControl1.ResumeLayout(False)
        CType(Me.gcHolding, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.gvHolding, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)

    End Sub

    Friend WithEvents PanelControl1 As DevExpress.XtraEditors.PanelControl
    Friend WithEvents btnSelect As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents gcHolding As DevExpress.XtraGrid.GridControl
    Friend WithEvents gvHolding As DevExpress.XtraGrid.Views.Grid.GridView
    Friend WithEvents gccFundCode As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents gccStockCode As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents gccMasterID As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents gccParcelID As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents gccUnitFaceValue As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents gccPurchaseDate As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents gccMaturityDate As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents gccRefPrice As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents gccValCode As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents gccContractNote As DevExpress.XtraGrid.Columns.GridColumn
End Class
