<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class FormUTFFoTrnListing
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
        Dim SerializableAppearanceObject1 As DevExpress.Utils.SerializableAppearanceObject = New DevExpress.Utils.SerializableAppearanceObject()
        Dim SuperToolTip1 As DevExpress.Utils.SuperToolTip = New DevExpress.Utils.SuperToolTip()
        Dim ToolTipTitleItem1 As DevExpress.Utils.ToolTipTitleItem = New DevExpress.Utils.ToolTipTitleItem()
        Dim ToolTipItem1 As DevExpress.Utils.ToolTipItem = New DevExpress.Utils.ToolTipItem()
        Dim GridFormatRule1 As DevExpress.XtraGrid.GridFormatRule = New DevExpress.XtraGrid.GridFormatRule()
        Dim FormatConditionRuleValue1 As DevExpress.XtraEditors.FormatConditionRuleValue = New DevExpress.XtraEditors.FormatConditionRuleValue()
        Dim GridFormatRule2 As DevExpress.XtraGrid.GridFormatRule = New DevExpress.XtraGrid.GridFormatRule()
        Dim FormatConditionRuleValue2 As DevExpress.XtraEditors.FormatConditionRuleValue = New DevExpress.XtraEditors.FormatConditionRuleValue()
        Me.gccTrnType = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.grpUTFList = New DevExpress.XtraEditors.GroupControl()
        Me.dtpTradeDate = New DevExpress.XtraEditors.DateEdit()
        Me.btnList = New DevExpress.XtraEditors.SimpleButton()
        Me.lblTradeDate = New DevExpress.XtraEditors.LabelControl()
        Me.cmbFundCode = New FendarenControls.FendarenLookUpEdit()
        Me.lblFundCode = New DevExpress.XtraEditors.LabelControl()
        Me.PanelControl1 = New DevExpress.XtraEditors.PanelControl()
        Me.btnCancel = New DevExpress.XtraEditors.SimpleButton()
        Me.btnEdit = New DevExpress.XtraEditors.SimpleButton()
        Me.gcUTFFO = New DevExpress.XtraGrid.GridControl()
        Me.gvUTFFO = New DevExpress.XtraGrid.Views.Grid.GridView()
        Me.gccUTFOrderID = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.gccUTFTrnID = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.gccFundCode = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.gccStockCode = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.gccTrnCode = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.gccTradeDate = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.gccValueDate = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.gccCPCode = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.gccOrderUnit = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.gccOrderProceed = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.gccTranPrice = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.gccTranUnit = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.gccTranProceed = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.gccUploaded = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.gccStatus = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.gccRemarks = New DevExpress.XtraGrid.Columns.GridColumn()
        CType(Me.grpUTFList, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.grpUTFList.SuspendLayout()
        CType(Me.dtpTradeDate.Properties.CalendarTimeProperties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.dtpTradeDate.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.cmbFundCode.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PanelControl1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.PanelControl1.SuspendLayout()
        CType(Me.gcUTFFO, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.gvUTFFO, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'gccTrnType
        '
        Me.gccTrnType.Caption = "gccTrnType"
        Me.gccTrnType.FieldName = "TrnType"
        Me.gccTrnType.Name = "gccTrnType"
        Me.gccTrnType.OptionsColumn.AllowEdit = False
        Me.gccTrnType.OptionsColumn.ReadOnly = True
        Me.gccTrnType.Visible = True
        Me.gccTrnType.VisibleIndex = 4
        '
        'grpUTFList
        '
        Me.grpUTFList.Controls.Add(Me.dtpTradeDate)
        Me.grpUTFList.Controls.Add(Me.btnList)
        Me.grpUTFList.Controls.Add(Me.lblTradeDate)
        Me.grpUTFList.Controls.Add(Me.cmbFundCode)
        Me.grpUTFList.Controls.Add(Me.lblFundCode)
        Me.grpUTFList.Dock = System.Windows.Forms.DockStyle.Top
        Me.grpUTFList.Location = New System.Drawing.Point(0, 0)
        Me.grpUTFList.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.grpUTFList.Name = "grpUTFList"
        Me.grpUTFList.Size = New System.Drawing.Size(1196, 128)
        Me.grpUTFList.TabIndex = 52
        Me.grpUTFList.Text = "grpUTFList"
        '
        'dtpTradeDate
        '
        Me.dtpTradeDate.EditValue = Nothing
        Me.dtpTradeDate.Location = New System.Drawing.Point(139, 36)
        Me.dtpTradeDate.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.dtpTradeDate.Name = "dtpTradeDate"
        Me.dtpTradeDate.Properties.Appearance.BackColor = System.Drawing.Color.LightGoldenrodYellow
        Me.dtpTradeDate.Properties.Appearance.Options.UseBackColor = True
        Me.dtpTradeDate.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.dtpTradeDate.Properties.CalendarTimeProperties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton()})
        Me.dtpTradeDate.Size = New System.Drawing.Size(175, 22)
        Me.dtpTradeDate.TabIndex = 1
        '
        'btnList
        '
        Me.btnList.AccessibleRole = System.Windows.Forms.AccessibleRole.None
        Me.btnList.Image = Global.ObreRo.My.Resources.Resources.Search
        Me.btnList.ImageLocation = DevExpress.XtraEditors.ImageLocation.TopCenter
        Me.btnList.Location = New System.Drawing.Point(351, 36)
        Me.btnList.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.btnList.Name = "btnList"
        Me.btnList.Size = New System.Drawing.Size(101, 78)
        Me.btnList.TabIndex = 3
        Me.btnList.Text = "btnList"
        '
        'lblTradeDate
        '
        Me.lblTradeDate.Location = New System.Drawing.Point(24, 38)
        Me.lblTradeDate.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.lblTradeDate.Name = "lblTradeDate"
        Me.lblTradeDate.Size = New System.Drawing.Size(73, 16)
        Me.lblTradeDate.TabIndex = 70
        Me.lblTradeDate.Text = "lblTradeDate"
        '
        'cmbFundCode
        '
        Me.cmbFundCode.Location = New System.Drawing.Point(139, 65)
        Me.cmbFundCode.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.cmbFundCode.Name = "cmbFundCode"
        Me.cmbFundCode.Properties.Appearance.BackColor = System.Drawing.Color.LightGoldenrodYellow
        Me.cmbFundCode.Properties.Appearance.Options.UseBackColor = True
        ToolTipTitleItem1.Text = "Fund Code"
        ToolTipItem1.LeftIndent = 6
        ToolTipItem1.Text = "Click to view Fund Code." & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10)
        SuperToolTip1.Items.Add(ToolTipTitleItem1)
        SuperToolTip1.Items.Add(ToolTipItem1)
        Me.cmbFundCode.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo), New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Glyph, "", -1, True, True, False, DevExpress.XtraEditors.ImageLocation.MiddleCenter, Nothing, New DevExpress.Utils.KeyShortcut(System.Windows.Forms.Keys.None), SerializableAppearanceObject1, "", Nothing, SuperToolTip1, True)})
        Me.cmbFundCode.Properties.DropDownRows = 8
        Me.cmbFundCode.Properties.ExportMode = DevExpress.XtraEditors.Repository.ExportMode.DisplayText
        Me.cmbFundCode.Properties.HotTrackItems = False
        Me.cmbFundCode.Properties.NullText = ""
        Me.cmbFundCode.Properties.PopupWidth = 350
        Me.cmbFundCode.Properties.SearchMode = DevExpress.XtraEditors.Controls.SearchMode.OnlyInPopup
        Me.cmbFundCode.Properties.ShowDropDown = DevExpress.XtraEditors.Controls.ShowDropDown.Never
        Me.cmbFundCode.Properties.TextEditStyle = DevExpress.XtraEditors.Controls.TextEditStyles.Standard
        Me.cmbFundCode.Size = New System.Drawing.Size(175, 22)
        Me.cmbFundCode.TabIndex = 2
        '
        'lblFundCode
        '
        Me.lblFundCode.Location = New System.Drawing.Point(24, 69)
        Me.lblFundCode.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.lblFundCode.Name = "lblFundCode"
        Me.lblFundCode.Size = New System.Drawing.Size(70, 16)
        Me.lblFundCode.TabIndex = 61
        Me.lblFundCode.Text = "lblFundCode"
        '
        'PanelControl1
        '
        Me.PanelControl1.Controls.Add(Me.btnCancel)
        Me.PanelControl1.Controls.Add(Me.btnEdit)
        Me.PanelControl1.Dock = System.Windows.Forms.DockStyle.Bottom
        Me.PanelControl1.Location = New System.Drawing.Point(0, 565)
        Me.PanelControl1.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.PanelControl1.Name = "PanelControl1"
        Me.PanelControl1.Size = New System.Drawing.Size(1196, 82)
        Me.PanelControl1.TabIndex = 68
        '
        'btnCancel
        '
        Me.btnCancel.AccessibleRole = System.Windows.Forms.AccessibleRole.None
        Me.btnCancel.Dock = System.Windows.Forms.DockStyle.Right
        Me.btnCancel.Image = Global.ObreRo.My.Resources.Resources.Delete
        Me.btnCancel.ImageLocation = DevExpress.XtraEditors.ImageLocation.TopCenter
        Me.btnCancel.Location = New System.Drawing.Point(992, 2)
        Me.btnCancel.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.btnCancel.Name = "btnCancel"
        Me.btnCancel.Size = New System.Drawing.Size(101, 78)
        Me.btnCancel.TabIndex = 5
        Me.btnCancel.Text = "btnCancel"
        '
        'btnEdit
        '
        Me.btnEdit.AccessibleRole = System.Windows.Forms.AccessibleRole.None
        Me.btnEdit.Dock = System.Windows.Forms.DockStyle.Right
        Me.btnEdit.Image = Global.ObreRo.My.Resources.Resources.Edit
        Me.btnEdit.ImageLocation = DevExpress.XtraEditors.ImageLocation.TopCenter
        Me.btnEdit.Location = New System.Drawing.Point(1093, 2)
        Me.btnEdit.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.btnEdit.Name = "btnEdit"
        Me.btnEdit.Size = New System.Drawing.Size(101, 78)
        Me.btnEdit.TabIndex = 6
        Me.btnEdit.Text = "btnEdit"
        '
        'gcUTFFO
        '
        Me.gcUTFFO.Dock = System.Windows.Forms.DockStyle.Fill
        Me.gcUTFFO.EmbeddedNavigator.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.gcUTFFO.Location = New System.Drawing.Point(0, 128)
        Me.gcUTFFO.MainView = Me.gvUTFFO
        Me.gcUTFFO.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.gcUTFFO.Name = "gcUTFFO"
        Me.gcUTFFO.Size = New System.Drawing.Size(1196, 437)
        Me.gcUTFFO.TabIndex = 4
        Me.gcUTFFO.ViewCollection.AddRange(New DevExpress.XtraGrid.Views.Base.BaseView() {Me.gvUTFFO})
        '
        'gvUTFFO
        '
        Me.gvUTFFO.Columns.AddRange(New DevExpress.XtraGrid.Columns.GridColumn() {Me.gccUTFOrderID, Me.gccUTFTrnID, Me.gccFundCode, Me.gccStockCode, Me.gccTrnType, Me.gccTrnCode, Me.gccTradeDate, Me.gccValueDate, Me.gccCPCode, Me.gccOrderUnit, Me.gccOrderProceed, Me.gccTranPrice, Me.gccTranUnit, Me.gccTranProceed, Me.gccUploaded, Me.gccStatus, Me.gccRemarks})
        GridFormatRule1.Column = Me.gccTrnType
        GridFormatRule1.ColumnApplyTo = Me.gccTrnType
        GridFormatRule1.Name = "Format0"
        FormatConditionRuleValue1.Appearance.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold)
        FormatConditionRuleValue1.Appearance.ForeColor = System.Drawing.Color.Green
        FormatConditionRuleValue1.Appearance.Options.UseFont = True
        FormatConditionRuleValue1.Appearance.Options.UseForeColor = True
        FormatConditionRuleValue1.Condition = DevExpress.XtraEditors.FormatCondition.Equal
        FormatConditionRuleValue1.Value1 = "BUY"
        GridFormatRule1.Rule = FormatConditionRuleValue1
        GridFormatRule2.Column = Me.gccTrnType
        GridFormatRule2.ColumnApplyTo = Me.gccTrnType
        GridFormatRule2.Name = "Format1"
        FormatConditionRuleValue2.Appearance.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold)
        FormatConditionRuleValue2.Appearance.ForeColor = System.Drawing.Color.Red
        FormatConditionRuleValue2.Appearance.Options.UseFont = True
        FormatConditionRuleValue2.Appearance.Options.UseForeColor = True
        FormatConditionRuleValue2.Condition = DevExpress.XtraEditors.FormatCondition.Equal
        FormatConditionRuleValue2.Value1 = "SELL"
        GridFormatRule2.Rule = FormatConditionRuleValue2
        Me.gvUTFFO.FormatRules.Add(GridFormatRule1)
        Me.gvUTFFO.FormatRules.Add(GridFormatRule2)
        Me.gvUTFFO.GridControl = Me.gcUTFFO
        Me.gvUTFFO.GroupCount = 1
        Me.gvUTFFO.Name = "gvUTFFO"
        Me.gvUTFFO.OptionsSelection.EnableAppearanceFocusedRow = False
        Me.gvUTFFO.OptionsSelection.MultiSelect = True
        Me.gvUTFFO.OptionsSelection.MultiSelectMode = DevExpress.XtraGrid.Views.Grid.GridMultiSelectMode.CheckBoxRowSelect
        Me.gvUTFFO.OptionsSelection.ShowCheckBoxSelectorInGroupRow = DevExpress.Utils.DefaultBoolean.[True]
        Me.gvUTFFO.OptionsView.ColumnAutoWidth = False
        Me.gvUTFFO.SortInfo.AddRange(New DevExpress.XtraGrid.Columns.GridColumnSortInfo() {New DevExpress.XtraGrid.Columns.GridColumnSortInfo(Me.gccUTFOrderID, DevExpress.Data.ColumnSortOrder.Ascending)})
        '
        'gccUTFOrderID
        '
        Me.gccUTFOrderID.Caption = "gccUTFOrderID"
        Me.gccUTFOrderID.FieldName = "qUTFOrderID"
        Me.gccUTFOrderID.Name = "gccUTFOrderID"
        Me.gccUTFOrderID.OptionsColumn.AllowEdit = False
        Me.gccUTFOrderID.OptionsColumn.ReadOnly = True
        Me.gccUTFOrderID.Visible = True
        Me.gccUTFOrderID.VisibleIndex = 1
        '
        'gccUTFTrnID
        '
        Me.gccUTFTrnID.Caption = "gccUTFTrnID"
        Me.gccUTFTrnID.FieldName = "qUTFTrnID"
        Me.gccUTFTrnID.Name = "gccUTFTrnID"
        Me.gccUTFTrnID.OptionsColumn.AllowEdit = False
        Me.gccUTFTrnID.OptionsColumn.ReadOnly = True
        Me.gccUTFTrnID.Visible = True
        Me.gccUTFTrnID.VisibleIndex = 1
        '
        'gccFundCode
        '
        Me.gccFundCode.Caption = "gccFundCode"
        Me.gccFundCode.FieldName = "qFundCode"
        Me.gccFundCode.Name = "gccFundCode"
        Me.gccFundCode.OptionsColumn.AllowEdit = False
        Me.gccFundCode.OptionsColumn.ReadOnly = True
        Me.gccFundCode.Visible = True
        Me.gccFundCode.VisibleIndex = 2
        '
        'gccStockCode
        '
        Me.gccStockCode.Caption = "gccStockCode"
        Me.gccStockCode.FieldName = "qStockCode"
        Me.gccStockCode.Name = "gccStockCode"
        Me.gccStockCode.OptionsColumn.AllowEdit = False
        Me.gccStockCode.OptionsColumn.ReadOnly = True
        Me.gccStockCode.Visible = True
        Me.gccStockCode.VisibleIndex = 3
        '
        'gccTrnCode
        '
        Me.gccTrnCode.Caption = "gccTrnCode"
        Me.gccTrnCode.FieldName = "qTrnCode"
        Me.gccTrnCode.Name = "gccTrnCode"
        Me.gccTrnCode.OptionsColumn.AllowEdit = False
        Me.gccTrnCode.OptionsColumn.ReadOnly = True
        Me.gccTrnCode.Visible = True
        Me.gccTrnCode.VisibleIndex = 5
        '
        'gccTradeDate
        '
        Me.gccTradeDate.Caption = "gccTradeDate"
        Me.gccTradeDate.FieldName = "TradeDate"
        Me.gccTradeDate.Name = "gccTradeDate"
        Me.gccTradeDate.OptionsColumn.AllowEdit = False
        Me.gccTradeDate.OptionsColumn.ReadOnly = True
        Me.gccTradeDate.Visible = True
        Me.gccTradeDate.VisibleIndex = 6
        '
        'gccValueDate
        '
        Me.gccValueDate.Caption = "gccValueDate"
        Me.gccValueDate.FieldName = "ValueDate"
        Me.gccValueDate.Name = "gccValueDate"
        Me.gccValueDate.OptionsColumn.AllowEdit = False
        Me.gccValueDate.OptionsColumn.ReadOnly = True
        Me.gccValueDate.Visible = True
        Me.gccValueDate.VisibleIndex = 7
        '
        'gccCPCode
        '
        Me.gccCPCode.Caption = "gccCPCode"
        Me.gccCPCode.FieldName = "qCPCode"
        Me.gccCPCode.Name = "gccCPCode"
        Me.gccCPCode.OptionsColumn.AllowEdit = False
        Me.gccCPCode.OptionsColumn.ReadOnly = True
        Me.gccCPCode.Visible = True
        Me.gccCPCode.VisibleIndex = 8
        '
        'gccOrderUnit
        '
        Me.gccOrderUnit.Caption = "gccOrderUnit"
        Me.gccOrderUnit.DisplayFormat.FormatString = "#,##0.00;(#,##0.00);0.00"
        Me.gccOrderUnit.DisplayFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.gccOrderUnit.FieldName = "OrderUnit"
        Me.gccOrderUnit.Name = "gccOrderUnit"
        Me.gccOrderUnit.OptionsColumn.AllowEdit = False
        Me.gccOrderUnit.OptionsColumn.ReadOnly = True
        Me.gccOrderUnit.Visible = True
        Me.gccOrderUnit.VisibleIndex = 9
        '
        'gccOrderProceed
        '
        Me.gccOrderProceed.Caption = "gccOrderProceed"
        Me.gccOrderProceed.DisplayFormat.FormatString = "#,##0.00;(#,##0.00);0.00"
        Me.gccOrderProceed.DisplayFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.gccOrderProceed.FieldName = "OrderProceed"
        Me.gccOrderProceed.Name = "gccOrderProceed"
        Me.gccOrderProceed.OptionsColumn.AllowEdit = False
        Me.gccOrderProceed.OptionsColumn.ReadOnly = True
        Me.gccOrderProceed.Visible = True
        Me.gccOrderProceed.VisibleIndex = 10
        '
        'gccTranPrice
        '
        Me.gccTranPrice.Caption = "gccTranPrice"
        Me.gccTranPrice.DisplayFormat.FormatString = "n4"
        Me.gccTranPrice.DisplayFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.gccTranPrice.FieldName = "TranPrice"
        Me.gccTranPrice.Name = "gccTranPrice"
        Me.gccTranPrice.OptionsColumn.AllowEdit = False
        Me.gccTranPrice.OptionsColumn.ReadOnly = True
        Me.gccTranPrice.Visible = True
        Me.gccTranPrice.VisibleIndex = 11
        '
        'gccTranUnit
        '
        Me.gccTranUnit.Caption = "gccTranUnit"
        Me.gccTranUnit.DisplayFormat.FormatString = "#,##0.00;(#,##0.00);0.00"
        Me.gccTranUnit.DisplayFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.gccTranUnit.FieldName = "TranUnit"
        Me.gccTranUnit.Name = "gccTranUnit"
        Me.gccTranUnit.OptionsColumn.AllowEdit = False
        Me.gccTranUnit.OptionsColumn.ReadOnly = True
        Me.gccTranUnit.Visible = True
        Me.gccTranUnit.VisibleIndex = 12
        '
        'gccTranProceed
        '
        Me.gccTranProceed.Caption = "gccTranProceed"
        Me.gccTranProceed.DisplayFormat.FormatString = "#,##0.00;(#,##0.00);0.00"
        Me.gccTranProceed.DisplayFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.gccTranProceed.FieldName = "NetProceed"
        Me.gccTranProceed.Name = "gccTranProceed"
        Me.gccTranProceed.OptionsColumn.AllowEdit = False
        Me.gccTranProceed.OptionsColumn.ReadOnly = True
        Me.gccTranProceed.Visible = True
        Me.gccTranProceed.VisibleIndex = 13
        '
        'gccUploaded
        '
        Me.gccUploaded.Caption = "gccUploaded"
        Me.gccUploaded.FieldName = "Uploaded"
        Me.gccUploaded.Name = "gccUploaded"
        Me.gccUploaded.OptionsColumn.AllowEdit = False
        Me.gccUploaded.OptionsColumn.ReadOnly = True
        Me.gccUploaded.Visible = True
        Me.gccUploaded.VisibleIndex = 14
        '
        'gccStatus
        '
        Me.gccStatus.AppearanceCell.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold)
        Me.gccStatus.AppearanceCell.ForeColor = System.Drawing.Color.DimGray
        Me.gccStatus.AppearanceCell.Options.UseFont = True
        Me.gccStatus.AppearanceCell.Options.UseForeColor = True
        Me.gccStatus.Caption = "gccStatus"
        Me.gccStatus.FieldName = "Status"
        Me.gccStatus.Name = "gccStatus"
        Me.gccStatus.OptionsColumn.AllowEdit = False
        Me.gccStatus.OptionsColumn.ReadOnly = True
        Me.gccStatus.Visible = True
        Me.gccStatus.VisibleIndex = 15
        '
        'gccRemarks
        '
        Me.gccRemarks.Caption = "gccRemarks"
        Me.gccRemarks.FieldName = "Remarks"
        Me.gccRemarks.Name = "gccRemarks"
        Me.gccRemarks.OptionsColumn.AllowEdit = False
        Me.gccRemarks.OptionsColumn.ReadOnly = True
        Me.gccRemarks.Visible = True
        Me.gccRemarks.VisibleIndex = 16
        '
        'FormUTFFoTrnListing
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(7.0!, 16.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(1196, 647)
        Me.Controls.Add(Me.gcUTFFO)
        Me.Controls.Add(Me.PanelControl1)
        Me.Controls.Add(Me.grpUTFList)
        Me.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.Name = "FormUTFFoTrnListing"
        Me.Text = "FormUTFFoTrnListing"
        CType(Me.grpUTFList, System.ComponentModel.ISupportInitialize).EndInit()
        Me.grpUTFList.ResumeLayout(False)
        Me.grpUTFList.PerformLayout()
        CType(Me.dtpTradeDate.Properties.CalendarTimeProperties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.dtpTradeDate.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.cmbFundCode.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PanelControl1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.PanelControl1.ResumeLayout(False)
        CType(Me.gcUTFFO, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.gvUTFFO, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)

    End Sub

    Friend WithEvents grpUTFList As DevExpress.XtraEditors.GroupControl
    Friend WithEvents dtpTradeDate As DevExpress.XtraEditors.DateEdit
    Friend WithEvents btnList As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents lblTradeDate As DevExpress.XtraEditors.LabelControl
    Friend WithEvents cmbFundCode As FendarenControls.FendarenLookUpEdit
    Friend WithEvents lblFundCode As DevExpress.XtraEditors.LabelControl
    Friend WithEvents PanelControl1 As DevExpress.XtraEditors.PanelControl
    Friend WithEvents btnEdit As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents gcUTFFO As DevExpress.XtraGrid.GridControl
    Friend WithEvents gvUTFFO As DevExpress.XtraGrid.Views.Grid.GridView
    Friend WithEvents gccFundCode As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents gccStockCode As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents gccTrnCode As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents gccTradeDate As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents gccValueDate As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents gccOrderUnit As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents gccOrderProceed As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents gccTranPrice As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents gccTranUnit As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents gccTranProceed As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents gccUploaded As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents gccRemarks As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents gccOrderID As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents gccUTFTrnID As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents btnCancel As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents gccUTFOrderID As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents gccTrnType As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents gccStatus As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents gccCPCode As DevExpress.XtraGrid.Columns.GridColumn
End Class
