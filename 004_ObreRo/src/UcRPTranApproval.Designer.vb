<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class UcRPTranApproval
    Inherits DevExpress.XtraEditors.XtraUserControl

    'UserControl overrides dispose to clean up the component list.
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
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(UcRPTranApproval))
        Dim gridFormatRule1 As DevExpress.XtraGrid.GridFormatRule = New DevExpress.XtraGrid.GridFormatRule()
        Dim formatConditionRuleValue1 As DevExpress.XtraEditors.FormatConditionRuleValue = New DevExpress.XtraEditors.FormatConditionRuleValue()
        Me.GvColApproved = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.PnFooter = New DevExpress.XtraEditors.PanelControl()
        Me.PnOtherFunction = New DevExpress.XtraEditors.PanelControl()
        Me.BtnApprovedTran = New DevExpress.XtraEditors.SimpleButton()
        Me.BtnDelegate = New DevExpress.XtraEditors.SimpleButton()
        Me.PnSave = New DevExpress.XtraEditors.PanelControl()
        Me.BtnApprove = New DevExpress.XtraEditors.SimpleButton()
        Me.PnLimit = New DevExpress.XtraEditors.PanelControl()
        Me.LblLimit2Amt = New DevExpress.XtraEditors.LabelControl()
        Me.LblLimit1Amt = New DevExpress.XtraEditors.LabelControl()
        Me.LblLimit2 = New DevExpress.XtraEditors.LabelControl()
        Me.LblLimit1 = New DevExpress.XtraEditors.LabelControl()
        Me.PnHeader = New DevExpress.XtraEditors.PanelControl()
        Me.CmbCAClass = New DevExpress.XtraEditors.ComboBoxEdit()
        Me.LblCategories = New DevExpress.XtraEditors.LabelControl()
        Me.DtBizDate = New DevExpress.XtraEditors.DateEdit()
        Me.LblBizDate = New DevExpress.XtraEditors.LabelControl()
        Me.GridTran = New DevExpress.XtraGrid.GridControl()
        Me.GridViewTran = New DevExpress.XtraGrid.Views.Grid.GridView()
        Me.GvColAppStatus = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.GvColDealID = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.GvColCompanyID = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.GvColTrnCode = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.GvColFundCode = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.GvColStockCode = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.GvColStockName = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.GvColOrderQty = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.GvColOrderPrice = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.GvColProceed = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.GvColCPCode = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.GvColDealer = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.GvColRemark = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.GvColAppCountRequired = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.GvColTradeDate = New DevExpress.XtraGrid.Columns.GridColumn()
        CType(Me.PnFooter, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.PnFooter.SuspendLayout()
        CType(Me.PnOtherFunction, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.PnOtherFunction.SuspendLayout()
        CType(Me.PnSave, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.PnSave.SuspendLayout()
        CType(Me.PnLimit, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.PnLimit.SuspendLayout()
        CType(Me.PnHeader, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.PnHeader.SuspendLayout()
        CType(Me.CmbCAClass.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.DtBizDate.Properties.CalendarTimeProperties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.DtBizDate.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.GridTran, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.GridViewTran, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'GvColApproved
        '
        Me.GvColApproved.Caption = "GvColApproved"
        Me.GvColApproved.FieldName = "Approved"
        Me.GvColApproved.Name = "GvColApproved"
        Me.GvColApproved.OptionsColumn.AllowEdit = False
        Me.GvColApproved.Visible = True
        Me.GvColApproved.VisibleIndex = 12
        '
        'PnFooter
        '
        Me.PnFooter.Controls.Add(Me.PnOtherFunction)
        Me.PnFooter.Controls.Add(Me.PnSave)
        Me.PnFooter.Dock = System.Windows.Forms.DockStyle.Bottom
        Me.PnFooter.Location = New System.Drawing.Point(0, 462)
        Me.PnFooter.Name = "PnFooter"
        Me.PnFooter.Size = New System.Drawing.Size(923, 75)
        Me.PnFooter.TabIndex = 0
        '
        'PnOtherFunction
        '
        Me.PnOtherFunction.BorderStyle = DevExpress.XtraEditors.Controls.BorderStyles.NoBorder
        Me.PnOtherFunction.Controls.Add(Me.BtnApprovedTran)
        Me.PnOtherFunction.Controls.Add(Me.BtnDelegate)
        Me.PnOtherFunction.Dock = System.Windows.Forms.DockStyle.Left
        Me.PnOtherFunction.Location = New System.Drawing.Point(2, 2)
        Me.PnOtherFunction.Name = "PnOtherFunction"
        Me.PnOtherFunction.Size = New System.Drawing.Size(344, 71)
        Me.PnOtherFunction.TabIndex = 112
        '
        'BtnApprovedTran
        '
        Me.BtnApprovedTran.ImageOptions.Image = CType(resources.GetObject("BtnApprovedTran.ImageOptions.Image"), System.Drawing.Image)
        Me.BtnApprovedTran.ImageOptions.Location = DevExpress.XtraEditors.ImageLocation.MiddleLeft
        Me.BtnApprovedTran.Location = New System.Drawing.Point(3, 8)
        Me.BtnApprovedTran.Name = "BtnApprovedTran"
        Me.BtnApprovedTran.Size = New System.Drawing.Size(125, 60)
        Me.BtnApprovedTran.TabIndex = 5
        Me.BtnApprovedTran.Text = "BtnApprovedTran"
        '
        'BtnDelegate
        '
        Me.BtnDelegate.ImageOptions.Image = CType(resources.GetObject("BtnDelegate.ImageOptions.Image"), System.Drawing.Image)
        Me.BtnDelegate.ImageOptions.Location = DevExpress.XtraEditors.ImageLocation.MiddleLeft
        Me.BtnDelegate.Location = New System.Drawing.Point(134, 8)
        Me.BtnDelegate.Name = "BtnDelegate"
        Me.BtnDelegate.Size = New System.Drawing.Size(100, 60)
        Me.BtnDelegate.TabIndex = 4
        Me.BtnDelegate.Text = "BtnDelegate"
        '
        'PnSave
        '
        Me.PnSave.BorderStyle = DevExpress.XtraEditors.Controls.BorderStyles.NoBorder
        Me.PnSave.Controls.Add(Me.BtnApprove)
        Me.PnSave.Dock = System.Windows.Forms.DockStyle.Right
        Me.PnSave.Location = New System.Drawing.Point(796, 2)
        Me.PnSave.Name = "PnSave"
        Me.PnSave.Size = New System.Drawing.Size(125, 71)
        Me.PnSave.TabIndex = 1
        '
        'BtnApprove
        '
        Me.BtnApprove.ImageOptions.Image = CType(resources.GetObject("BtnApprove.ImageOptions.Image"), System.Drawing.Image)
        Me.BtnApprove.ImageOptions.Location = DevExpress.XtraEditors.ImageLocation.MiddleLeft
        Me.BtnApprove.Location = New System.Drawing.Point(20, 6)
        Me.BtnApprove.Name = "BtnApprove"
        Me.BtnApprove.Size = New System.Drawing.Size(100, 60)
        Me.BtnApprove.TabIndex = 3
        Me.BtnApprove.Text = "BtnApprove"
        '
        'PnLimit
        '
        Me.PnLimit.BorderStyle = DevExpress.XtraEditors.Controls.BorderStyles.NoBorder
        Me.PnLimit.Controls.Add(Me.LblLimit2Amt)
        Me.PnLimit.Controls.Add(Me.LblLimit1Amt)
        Me.PnLimit.Controls.Add(Me.LblLimit2)
        Me.PnLimit.Controls.Add(Me.LblLimit1)
        Me.PnLimit.Dock = System.Windows.Forms.DockStyle.Right
        Me.PnLimit.Location = New System.Drawing.Point(579, 2)
        Me.PnLimit.Name = "PnLimit"
        Me.PnLimit.Size = New System.Drawing.Size(342, 80)
        Me.PnLimit.TabIndex = 111
        '
        'LblLimit2Amt
        '
        Me.LblLimit2Amt.Appearance.ForeColor = System.Drawing.Color.Black
        Me.LblLimit2Amt.Appearance.Options.UseForeColor = True
        Me.LblLimit2Amt.Appearance.Options.UseTextOptions = True
        Me.LblLimit2Amt.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.LblLimit2Amt.AutoSizeMode = DevExpress.XtraEditors.LabelAutoSizeMode.None
        Me.LblLimit2Amt.Location = New System.Drawing.Point(224, 33)
        Me.LblLimit2Amt.Name = "LblLimit2Amt"
        Me.LblLimit2Amt.Size = New System.Drawing.Size(100, 13)
        Me.LblLimit2Amt.TabIndex = 17
        Me.LblLimit2Amt.Text = "LblLimit2Amt"
        '
        'LblLimit1Amt
        '
        Me.LblLimit1Amt.Appearance.ForeColor = System.Drawing.Color.Black
        Me.LblLimit1Amt.Appearance.Options.UseForeColor = True
        Me.LblLimit1Amt.Appearance.Options.UseTextOptions = True
        Me.LblLimit1Amt.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.LblLimit1Amt.AutoSizeMode = DevExpress.XtraEditors.LabelAutoSizeMode.None
        Me.LblLimit1Amt.Location = New System.Drawing.Point(224, 52)
        Me.LblLimit1Amt.Name = "LblLimit1Amt"
        Me.LblLimit1Amt.Size = New System.Drawing.Size(100, 13)
        Me.LblLimit1Amt.TabIndex = 16
        Me.LblLimit1Amt.Text = "LblLimit1Amt"
        '
        'LblLimit2
        '
        Me.LblLimit2.Location = New System.Drawing.Point(60, 33)
        Me.LblLimit2.Name = "LblLimit2"
        Me.LblLimit2.Size = New System.Drawing.Size(40, 13)
        Me.LblLimit2.TabIndex = 15
        Me.LblLimit2.Text = "LblLimit2"
        '
        'LblLimit1
        '
        Me.LblLimit1.Location = New System.Drawing.Point(60, 52)
        Me.LblLimit1.Name = "LblLimit1"
        Me.LblLimit1.Size = New System.Drawing.Size(40, 13)
        Me.LblLimit1.TabIndex = 14
        Me.LblLimit1.Text = "LblLimit1"
        '
        'PnHeader
        '
        Me.PnHeader.Controls.Add(Me.CmbCAClass)
        Me.PnHeader.Controls.Add(Me.PnLimit)
        Me.PnHeader.Controls.Add(Me.LblCategories)
        Me.PnHeader.Controls.Add(Me.DtBizDate)
        Me.PnHeader.Controls.Add(Me.LblBizDate)
        Me.PnHeader.Dock = System.Windows.Forms.DockStyle.Top
        Me.PnHeader.Location = New System.Drawing.Point(0, 0)
        Me.PnHeader.Name = "PnHeader"
        Me.PnHeader.Size = New System.Drawing.Size(923, 84)
        Me.PnHeader.TabIndex = 1
        '
        'CmbCAClass
        '
        Me.CmbCAClass.Location = New System.Drawing.Point(169, 47)
        Me.CmbCAClass.Name = "CmbCAClass"
        Me.CmbCAClass.Properties.Appearance.BackColor = System.Drawing.Color.LightGoldenrodYellow
        Me.CmbCAClass.Properties.Appearance.Options.UseBackColor = True
        Me.CmbCAClass.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.CmbCAClass.Properties.Items.AddRange(New Object() {"BND", "CSH", "EQT", "GG", "MMO", "MANUAL JOURNAL"})
        Me.CmbCAClass.Properties.TextEditStyle = DevExpress.XtraEditors.Controls.TextEditStyles.DisableTextEditor
        Me.CmbCAClass.Size = New System.Drawing.Size(150, 20)
        Me.CmbCAClass.TabIndex = 2
        '
        'LblCategories
        '
        Me.LblCategories.Location = New System.Drawing.Point(28, 50)
        Me.LblCategories.Name = "LblCategories"
        Me.LblCategories.Size = New System.Drawing.Size(65, 13)
        Me.LblCategories.TabIndex = 26
        Me.LblCategories.Text = "LblCategories"
        '
        'DtBizDate
        '
        Me.DtBizDate.EditValue = Nothing
        Me.DtBizDate.Location = New System.Drawing.Point(169, 21)
        Me.DtBizDate.Name = "DtBizDate"
        Me.DtBizDate.Properties.Appearance.BackColor = System.Drawing.Color.LightGoldenrodYellow
        Me.DtBizDate.Properties.Appearance.Options.UseBackColor = True
        Me.DtBizDate.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.DtBizDate.Properties.CalendarTimeProperties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.DtBizDate.Size = New System.Drawing.Size(100, 20)
        Me.DtBizDate.TabIndex = 1
        '
        'LblBizDate
        '
        Me.LblBizDate.Location = New System.Drawing.Point(28, 24)
        Me.LblBizDate.Name = "LblBizDate"
        Me.LblBizDate.Size = New System.Drawing.Size(49, 13)
        Me.LblBizDate.TabIndex = 0
        Me.LblBizDate.Text = "LblBizDate"
        '
        'GridTran
        '
        Me.GridTran.Dock = System.Windows.Forms.DockStyle.Fill
        Me.GridTran.Location = New System.Drawing.Point(0, 84)
        Me.GridTran.MainView = Me.GridViewTran
        Me.GridTran.Name = "GridTran"
        Me.GridTran.Size = New System.Drawing.Size(923, 378)
        Me.GridTran.TabIndex = 4
        Me.GridTran.ViewCollection.AddRange(New DevExpress.XtraGrid.Views.Base.BaseView() {Me.GridViewTran})
        '
        'GridViewTran
        '
        Me.GridViewTran.Columns.AddRange(New DevExpress.XtraGrid.Columns.GridColumn() {Me.GvColAppStatus, Me.GvColDealID, Me.GvColCompanyID, Me.GvColTrnCode, Me.GvColFundCode, Me.GvColStockCode, Me.GvColStockName, Me.GvColOrderQty, Me.GvColOrderPrice, Me.GvColProceed, Me.GvColCPCode, Me.GvColDealer, Me.GvColApproved, Me.GvColRemark, Me.GvColAppCountRequired, Me.GvColTradeDate})
        gridFormatRule1.Column = Me.GvColApproved
        gridFormatRule1.ColumnApplyTo = Me.GvColApproved
        gridFormatRule1.Name = "ColApproved"
        formatConditionRuleValue1.Appearance.BackColor = System.Drawing.Color.LightGreen
        formatConditionRuleValue1.Appearance.Options.UseBackColor = True
        formatConditionRuleValue1.Condition = DevExpress.XtraEditors.FormatCondition.Equal
        formatConditionRuleValue1.Value1 = "True"
        gridFormatRule1.Rule = formatConditionRuleValue1
        Me.GridViewTran.FormatRules.Add(gridFormatRule1)
        Me.GridViewTran.GridControl = Me.GridTran
        Me.GridViewTran.Name = "GridViewTran"
        Me.GridViewTran.OptionsSelection.CheckBoxSelectorColumnWidth = 25
        Me.GridViewTran.OptionsSelection.MultiSelect = True
        Me.GridViewTran.OptionsSelection.MultiSelectMode = DevExpress.XtraGrid.Views.Grid.GridMultiSelectMode.CheckBoxRowSelect
        Me.GridViewTran.OptionsView.ShowFilterPanelMode = DevExpress.XtraGrid.Views.Base.ShowFilterPanelMode.ShowAlways
        '
        'GvColAppStatus
        '
        Me.GvColAppStatus.AppearanceCell.Options.UseTextOptions = True
        Me.GvColAppStatus.AppearanceCell.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.GvColAppStatus.AppearanceHeader.Options.UseTextOptions = True
        Me.GvColAppStatus.AppearanceHeader.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.GvColAppStatus.Caption = "GvColAppStatus"
        Me.GvColAppStatus.FieldName = "AppStatus"
        Me.GvColAppStatus.MaxWidth = 90
        Me.GvColAppStatus.MinWidth = 90
        Me.GvColAppStatus.Name = "GvColAppStatus"
        Me.GvColAppStatus.OptionsColumn.AllowEdit = False
        Me.GvColAppStatus.Visible = True
        Me.GvColAppStatus.VisibleIndex = 1
        Me.GvColAppStatus.Width = 90
        '
        'GvColDealID
        '
        Me.GvColDealID.Caption = "GvColDealID"
        Me.GvColDealID.FieldName = "DealID"
        Me.GvColDealID.Name = "GvColDealID"
        Me.GvColDealID.OptionsColumn.AllowEdit = False
        Me.GvColDealID.Visible = True
        Me.GvColDealID.VisibleIndex = 3
        Me.GvColDealID.Width = 77
        '
        'GvColCompanyID
        '
        Me.GvColCompanyID.Caption = "GvColCompanyID"
        Me.GvColCompanyID.FieldName = "CompanyID"
        Me.GvColCompanyID.Name = "GvColCompanyID"
        Me.GvColCompanyID.OptionsColumn.AllowEdit = False
        Me.GvColCompanyID.Visible = True
        Me.GvColCompanyID.VisibleIndex = 2
        '
        'GvColTrnCode
        '
        Me.GvColTrnCode.Caption = "GvColTrnCode"
        Me.GvColTrnCode.FieldName = "qTrnCode"
        Me.GvColTrnCode.Name = "GvColTrnCode"
        Me.GvColTrnCode.OptionsColumn.AllowEdit = False
        Me.GvColTrnCode.Visible = True
        Me.GvColTrnCode.VisibleIndex = 4
        Me.GvColTrnCode.Width = 77
        '
        'GvColFundCode
        '
        Me.GvColFundCode.Caption = "GvColFundCode"
        Me.GvColFundCode.FieldName = "qFundCode"
        Me.GvColFundCode.Name = "GvColFundCode"
        Me.GvColFundCode.OptionsColumn.AllowEdit = False
        Me.GvColFundCode.Visible = True
        Me.GvColFundCode.VisibleIndex = 5
        Me.GvColFundCode.Width = 77
        '
        'GvColStockCode
        '
        Me.GvColStockCode.Caption = "GvColStockCode"
        Me.GvColStockCode.FieldName = "qStockCode"
        Me.GvColStockCode.Name = "GvColStockCode"
        Me.GvColStockCode.OptionsColumn.AllowEdit = False
        Me.GvColStockCode.Visible = True
        Me.GvColStockCode.VisibleIndex = 6
        Me.GvColStockCode.Width = 77
        '
        'GvColStockName
        '
        Me.GvColStockName.Caption = "GvColStockName"
        Me.GvColStockName.FieldName = "StockName"
        Me.GvColStockName.Name = "GvColStockName"
        Me.GvColStockName.OptionsColumn.AllowEdit = False
        Me.GvColStockName.Visible = True
        Me.GvColStockName.VisibleIndex = 7
        '
        'GvColOrderQty
        '
        Me.GvColOrderQty.Caption = "GvColOrderQty"
        Me.GvColOrderQty.DisplayFormat.FormatString = "{0:n}"
        Me.GvColOrderQty.DisplayFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.GvColOrderQty.FieldName = "OrderQty"
        Me.GvColOrderQty.Name = "GvColOrderQty"
        Me.GvColOrderQty.OptionsColumn.AllowEdit = False
        Me.GvColOrderQty.Visible = True
        Me.GvColOrderQty.VisibleIndex = 8
        '
        'GvColOrderPrice
        '
        Me.GvColOrderPrice.Caption = "GvColOrderPrice"
        Me.GvColOrderPrice.DisplayFormat.FormatString = "{0:n}"
        Me.GvColOrderPrice.DisplayFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.GvColOrderPrice.FieldName = "OrderPrice"
        Me.GvColOrderPrice.Name = "GvColOrderPrice"
        Me.GvColOrderPrice.OptionsColumn.AllowEdit = False
        Me.GvColOrderPrice.Visible = True
        Me.GvColOrderPrice.VisibleIndex = 9
        '
        'GvColProceed
        '
        Me.GvColProceed.Caption = "GvColProceed"
        Me.GvColProceed.DisplayFormat.FormatString = "{0:n}"
        Me.GvColProceed.DisplayFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.GvColProceed.FieldName = "Proceed"
        Me.GvColProceed.Name = "GvColProceed"
        Me.GvColProceed.OptionsColumn.AllowEdit = False
        Me.GvColProceed.Visible = True
        Me.GvColProceed.VisibleIndex = 10
        Me.GvColProceed.Width = 77
        '
        'GvColCPCode
        '
        Me.GvColCPCode.Caption = "GvColCPCode"
        Me.GvColCPCode.FieldName = "qCPCode"
        Me.GvColCPCode.Name = "GvColCPCode"
        Me.GvColCPCode.OptionsColumn.AllowEdit = False
        Me.GvColCPCode.Visible = True
        Me.GvColCPCode.VisibleIndex = 11
        Me.GvColCPCode.Width = 77
        '
        'GvColDealer
        '
        Me.GvColDealer.Caption = "GvColDealer"
        Me.GvColDealer.FieldName = "DealerKeyInBy"
        Me.GvColDealer.Name = "GvColDealer"
        Me.GvColDealer.OptionsColumn.AllowEdit = False
        Me.GvColDealer.Visible = True
        Me.GvColDealer.VisibleIndex = 13
        Me.GvColDealer.Width = 77
        '
        'GvColRemark
        '
        Me.GvColRemark.AppearanceCell.BackColor = System.Drawing.Color.LightGoldenrodYellow
        Me.GvColRemark.AppearanceCell.Options.UseBackColor = True
        Me.GvColRemark.Caption = "GvColRemark"
        Me.GvColRemark.FieldName = "AppRemark"
        Me.GvColRemark.Name = "GvColRemark"
        Me.GvColRemark.Visible = True
        Me.GvColRemark.VisibleIndex = 14
        Me.GvColRemark.Width = 97
        '
        'GvColAppCountRequired
        '
        Me.GvColAppCountRequired.Caption = "GvColAppCountRequired"
        Me.GvColAppCountRequired.FieldName = "AppCountRequired"
        Me.GvColAppCountRequired.Name = "GvColAppCountRequired"
        Me.GvColAppCountRequired.OptionsColumn.AllowEdit = False
        '
        'GvColTradeDate
        '
        Me.GvColTradeDate.Caption = "GvColTradeDate"
        Me.GvColTradeDate.FieldName = "TradeDate"
        Me.GvColTradeDate.Name = "GvColTradeDate"
        '
        'UcRPTranApproval
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.Controls.Add(Me.GridTran)
        Me.Controls.Add(Me.PnHeader)
        Me.Controls.Add(Me.PnFooter)
        Me.Name = "UcRPTranApproval"
        Me.Size = New System.Drawing.Size(923, 537)
        CType(Me.PnFooter, System.ComponentModel.ISupportInitialize).EndInit()
        Me.PnFooter.ResumeLayout(False)
        CType(Me.PnOtherFunction, System.ComponentModel.ISupportInitialize).EndInit()
        Me.PnOtherFunction.ResumeLayout(False)
        CType(Me.PnSave, System.ComponentModel.ISupportInitialize).EndInit()
        Me.PnSave.ResumeLayout(False)
        CType(Me.PnLimit, System.ComponentModel.ISupportInitialize).EndInit()
        Me.PnLimit.ResumeLayout(False)
        Me.PnLimit.PerformLayout()
        CType(Me.PnHeader, System.ComponentModel.ISupportInitialize).EndInit()
        Me.PnHeader.ResumeLayout(False)
        Me.PnHeader.PerformLayout()
        CType(Me.CmbCAClass.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.DtBizDate.Properties.CalendarTimeProperties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.DtBizDate.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.GridTran, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.GridViewTran, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents PnFooter As DevExpress.XtraEditors.PanelControl
    Friend WithEvents BtnApprove As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents PnHeader As DevExpress.XtraEditors.PanelControl
    Friend WithEvents DtBizDate As DevExpress.XtraEditors.DateEdit
    Friend WithEvents LblBizDate As DevExpress.XtraEditors.LabelControl
    Friend WithEvents GridTran As DevExpress.XtraGrid.GridControl
    Friend WithEvents GridViewTran As DevExpress.XtraGrid.Views.Grid.GridView
    Friend WithEvents LblCategories As DevExpress.XtraEditors.LabelControl
    Friend WithEvents PnLimit As DevExpress.XtraEditors.PanelControl
    Friend WithEvents LblLimit2Amt As DevExpress.XtraEditors.LabelControl
    Friend WithEvents LblLimit1Amt As DevExpress.XtraEditors.LabelControl
    Friend WithEvents LblLimit2 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents LblLimit1 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents PnSave As DevExpress.XtraEditors.PanelControl
    Friend WithEvents CmbCAClass As DevExpress.XtraEditors.ComboBoxEdit
    Friend WithEvents PnOtherFunction As DevExpress.XtraEditors.PanelControl
    Friend WithEvents BtnDelegate As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents GvColAppStatus As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents GvColDealID As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents GvColTrnCode As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents GvColFundCode As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents GvColStockCode As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents GvColProceed As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents GvColCPCode As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents GvColDealer As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents GvColRemark As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents GvColAppCountRequired As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents BtnApprovedTran As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents GvColTradeDate As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents GvColApproved As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents GvColCompanyID As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents GvColOrderQty As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents GvColOrderPrice As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents GvColStockName As DevExpress.XtraGrid.Columns.GridColumn
End Class
