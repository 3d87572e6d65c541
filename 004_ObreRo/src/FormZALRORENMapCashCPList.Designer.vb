<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class FormZALRORENMapCashCPList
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
        Me.GridMap = New DevExpress.XtraGrid.GridControl()
        Me.GridViewMap = New DevExpress.XtraGrid.Views.Grid.GridView()
        Me.GvColExtMgrCPCode = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.GvColCPCode = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.GvColStockCode = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.PnButton = New DevExpress.XtraEditors.PanelControl()
        Me.BtnAdd = New DevExpress.XtraEditors.SimpleButton()
        Me.BtnDelete = New DevExpress.XtraEditors.SimpleButton()
        Me.BtnSave = New DevExpress.XtraEditors.SimpleButton()
        Me.BtnClose = New DevExpress.XtraEditors.SimpleButton()
        CType(Me.GridMap, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.GridViewMap, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PnButton, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.PnButton.SuspendLayout()
        Me.SuspendLayout()
        '
        'GridMap
        '
        Me.GridMap.Dock = System.Windows.Forms.DockStyle.Fill
        Me.GridMap.Location = New System.Drawing.Point(0, 0)
        Me.GridMap.MainView = Me.GridViewMap
        Me.GridMap.Name = "GridMap"
        Me.GridMap.Size = New System.Drawing.Size(584, 321)
        Me.GridMap.TabIndex = 0
        Me.GridMap.ViewCollection.AddRange(New DevExpress.XtraGrid.Views.Base.BaseView() {Me.GridViewMap})
        '
        'GridViewMap
        '
        Me.GridViewMap.Columns.AddRange(New DevExpress.XtraGrid.Columns.GridColumn() {Me.GvColExtMgrCPCode, Me.GvColCPCode, Me.GvColStockCode})
        Me.GridViewMap.GridControl = Me.GridMap
        Me.GridViewMap.Name = "GridViewMap"
        Me.GridViewMap.OptionsView.ShowGroupPanel = False
        '
        'GvColExtMgrCPCode
        '
        Me.GvColExtMgrCPCode.Caption = "External CP Code"
        Me.GvColExtMgrCPCode.FieldName = "qExtMgrCPCode"
        Me.GvColExtMgrCPCode.Name = "GvColExtMgrCPCode"
        Me.GvColExtMgrCPCode.Visible = True
        Me.GvColExtMgrCPCode.VisibleIndex = 0
        Me.GvColExtMgrCPCode.Width = 150
        '
        'GvColCPCode
        '
        Me.GvColCPCode.Caption = "Counter Party"
        Me.GvColCPCode.FieldName = "qCPCode"
        Me.GvColCPCode.Name = "GvColCPCode"
        Me.GvColCPCode.Visible = True
        Me.GvColCPCode.VisibleIndex = 1
        Me.GvColCPCode.Width = 150
        '
        'GvColStockCode
        '
        Me.GvColStockCode.Caption = "Stock Code"
        Me.GvColStockCode.FieldName = "qStockCode"
        Me.GvColStockCode.Name = "GvColStockCode"
        Me.GvColStockCode.Visible = True
        Me.GvColStockCode.VisibleIndex = 2
        Me.GvColStockCode.Width = 150
        '
        'PnButton
        '
        Me.PnButton.Controls.Add(Me.BtnAdd)
        Me.PnButton.Controls.Add(Me.BtnDelete)
        Me.PnButton.Controls.Add(Me.BtnSave)
        Me.PnButton.Controls.Add(Me.BtnClose)
        Me.PnButton.Dock = System.Windows.Forms.DockStyle.Bottom
        Me.PnButton.Location = New System.Drawing.Point(0, 321)
        Me.PnButton.Name = "PnButton"
        Me.PnButton.Size = New System.Drawing.Size(584, 40)
        Me.PnButton.TabIndex = 1
        '
        'BtnAdd
        '
        Me.BtnAdd.Location = New System.Drawing.Point(12, 8)
        Me.BtnAdd.Name = "BtnAdd"
        Me.BtnAdd.Size = New System.Drawing.Size(75, 25)
        Me.BtnAdd.TabIndex = 0
        Me.BtnAdd.Text = "Add"
        '
        'BtnDelete
        '
        Me.BtnDelete.Location = New System.Drawing.Point(93, 8)
        Me.BtnDelete.Name = "BtnDelete"
        Me.BtnDelete.Size = New System.Drawing.Size(75, 25)
        Me.BtnDelete.TabIndex = 1
        Me.BtnDelete.Text = "Delete"
        '
        'BtnSave
        '
        Me.BtnSave.Location = New System.Drawing.Point(425, 8)
        Me.BtnSave.Name = "BtnSave"
        Me.BtnSave.Size = New System.Drawing.Size(75, 25)
        Me.BtnSave.TabIndex = 2
        Me.BtnSave.Text = "Save"
        '
        'BtnClose
        '
        Me.BtnClose.DialogResult = System.Windows.Forms.DialogResult.Cancel
        Me.BtnClose.Location = New System.Drawing.Point(506, 8)
        Me.BtnClose.Name = "BtnClose"
        Me.BtnClose.Size = New System.Drawing.Size(75, 25)
        Me.BtnClose.TabIndex = 3
        Me.BtnClose.Text = "Close"
        '
        'FormZALRORENMapCashCPList
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.CancelButton = Me.BtnClose
        Me.ClientSize = New System.Drawing.Size(584, 361)
        Me.Controls.Add(Me.GridMap)
        Me.Controls.Add(Me.PnButton)
        Me.MinimizeBox = False
        Me.Name = "FormZALRORENMapCashCPList"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterParent
        CType(Me.GridMap, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.GridViewMap, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PnButton, System.ComponentModel.ISupportInitialize).EndInit()
        Me.PnButton.ResumeLayout(False)
        Me.ResumeLayout(False)

    End Sub

    Friend WithEvents GridMap As DevExpress.XtraGrid.GridControl
    Friend WithEvents GridViewMap As DevExpress.XtraGrid.Views.Grid.GridView
    Friend WithEvents GvColExtMgrCPCode As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents GvColCPCode As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents GvColStockCode As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents PnButton As DevExpress.XtraEditors.PanelControl
    Friend WithEvents BtnAdd As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents BtnDelete As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents BtnSave As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents BtnClose As DevExpress.XtraEditors.SimpleButton
End Class
