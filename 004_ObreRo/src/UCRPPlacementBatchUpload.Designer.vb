Partial Class UCRPPlacementBatchUpload
    Inherits DevExpress.XtraEditors.XtraUserControl

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()>
    Private Sub InitializeComponent()
        Dim SuperToolTip1 As DevExpress.Utils.SuperToolTip = New DevExpress.Utils.SuperToolTip()
        Dim ToolTipTitleItem1 As DevExpress.Utils.ToolTipTitleItem = New DevExpress.Utils.ToolTipTitleItem()
        Dim ToolTipItem1 As DevExpress.Utils.ToolTipItem = New DevExpress.Utils.ToolTipItem()
        Dim SuperToolTip2 As DevExpress.Utils.SuperToolTip = New DevExpress.Utils.SuperToolTip()
        Dim ToolTipTitleItem2 As DevExpress.Utils.ToolTipTitleItem = New DevExpress.Utils.ToolTipTitleItem()
        Dim ToolTipItem2 As DevExpress.Utils.ToolTipItem = New DevExpress.Utils.ToolTipItem()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(UCRPPlacementBatchUpload))
        Me.gcPlacementBatchUpload = New DevExpress.XtraEditors.GroupControl()
        Me.lblOmnibus = New DevExpress.XtraEditors.LabelControl()
        Me.rgOmnibus = New DevExpress.XtraEditors.RadioGroup()
        Me.lblOffice = New DevExpress.XtraEditors.LabelControl()
        Me.rgOffice = New DevExpress.XtraEditors.RadioGroup()
        Me.gcPlacement = New DevExpress.XtraGrid.GridControl()
        Me.gvPlacement = New DevExpress.XtraGrid.Views.Grid.GridView()
        Me.gcGroup = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.gcSelection = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.RepositoryItemCheckEdit1 = New DevExpress.XtraEditors.Repository.RepositoryItemCheckEdit()
        Me.gcRollFlag = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.gcFund = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.gcMaturityPrinciple = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.gcMaturityProfit = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.gcPlaceDate = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.gcMaturityDate = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.gcTenor = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.gcLimitTenor = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.gcAmount = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.gcLimitRuleMax = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.gcRate = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.gcProfit = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.gcAdjustment = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.RepositoryItemCalcEdit1 = New DevExpress.XtraEditors.Repository.RepositoryItemCalcEdit()
        Me.gcTotal = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.gcCashLeft = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.gcFIDealer = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.gcFI = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.gcCashType = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.gcCurrency = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.gcBankAcc = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.gcAccPlaceDate = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.gcAccMaturedate = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.gcAccruedValuation = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.gcRemark = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.gcStock = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.gcCustodian = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.gcKeyInDate = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.gcKeyInBy = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.gcLimitThreshold = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.gcTempTranID = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.gcVeto = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.gcFundFullAmount = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.gcCycle = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.PanelControl1 = New DevExpress.XtraEditors.PanelControl()
        Me.PanelControl2 = New DevExpress.XtraEditors.PanelControl()
        Me.btnGenerateFile = New DevExpress.XtraEditors.SimpleButton()
        Me.btnBatchUpload = New DevExpress.XtraEditors.SimpleButton()
        Me.btnUpload = New DevExpress.XtraEditors.SimpleButton()
        Me.Panel1 = New System.Windows.Forms.Panel()
        CType(Me.gcPlacementBatchUpload, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.gcPlacementBatchUpload.SuspendLayout()
        CType(Me.rgOmnibus.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.rgOffice.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.gcPlacement, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.gvPlacement, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.RepositoryItemCheckEdit1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.RepositoryItemCalcEdit1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PanelControl1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.PanelControl1.SuspendLayout()
        CType(Me.PanelControl2, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.PanelControl2.SuspendLayout()
        Me.Panel1.SuspendLayout()
        Me.SuspendLayout()
        '
        'gcPlacementBatchUpload
        '
        Me.gcPlacementBatchUpload.Controls.Add(Me.lblOmnibus)
        Me.gcPlacementBatchUpload.Controls.Add(Me.rgOmnibus)
        Me.gcPlacementBatchUpload.Controls.Add(Me.lblOffice)
        Me.gcPlacementBatchUpload.Controls.Add(Me.rgOffice)
        Me.gcPlacementBatchUpload.Dock = System.Windows.Forms.DockStyle.Fill
        Me.gcPlacementBatchUpload.Location = New System.Drawing.Point(2, 2)
        Me.gcPlacementBatchUpload.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.gcPlacementBatchUpload.Name = "gcPlacementBatchUpload"
        Me.gcPlacementBatchUpload.Size = New System.Drawing.Size(1009, 236)
        Me.gcPlacementBatchUpload.TabIndex = 0
        Me.gcPlacementBatchUpload.Text = "gcPlacementBatchUpload"
        '
        'lblOmnibus
        '
        Me.lblOmnibus.Location = New System.Drawing.Point(42, 164)
        Me.lblOmnibus.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.lblOmnibus.Name = "lblOmnibus"
        Me.lblOmnibus.Size = New System.Drawing.Size(63, 16)
        Me.lblOmnibus.TabIndex = 3
        Me.lblOmnibus.Text = "lblOmnibus"
        '
        'rgOmnibus
        '
        Me.rgOmnibus.EditValue = False
        Me.rgOmnibus.Location = New System.Drawing.Point(154, 142)
        Me.rgOmnibus.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.rgOmnibus.Name = "rgOmnibus"
        Me.rgOmnibus.Properties.AccessibleName = ""
        Me.rgOmnibus.Properties.AccessibleRole = System.Windows.Forms.AccessibleRole.ButtonDropDownGrid
        Me.rgOmnibus.Properties.Appearance.BackColor = System.Drawing.Color.LightGoldenrodYellow
        Me.rgOmnibus.Properties.Appearance.Options.UseBackColor = True
        Me.rgOmnibus.Properties.Columns = 2
        Me.rgOmnibus.Properties.Items.AddRange(New DevExpress.XtraEditors.Controls.RadioGroupItem() {New DevExpress.XtraEditors.Controls.RadioGroupItem("Omnibus", "Omnibus"), New DevExpress.XtraEditors.Controls.RadioGroupItem("NonOmnibus", "Non-Omnibus")})
        Me.rgOmnibus.Size = New System.Drawing.Size(285, 58)
        ToolTipTitleItem1.Text = "Cash Transaction Type"
        ToolTipItem1.LeftIndent = 6
        ToolTipItem1.Text = "Please select Cash Transaction Type: - " & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Injection or" &
    " Withdrawal"
        SuperToolTip1.Items.Add(ToolTipTitleItem1)
        SuperToolTip1.Items.Add(ToolTipItem1)
        Me.rgOmnibus.SuperTip = SuperToolTip1
        Me.rgOmnibus.TabIndex = 4
        '
        'lblOffice
        '
        Me.lblOffice.Location = New System.Drawing.Point(42, 78)
        Me.lblOffice.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.lblOffice.Name = "lblOffice"
        Me.lblOffice.Size = New System.Drawing.Size(46, 16)
        Me.lblOffice.TabIndex = 1
        Me.lblOffice.Text = "lblOffice"
        '
        'rgOffice
        '
        Me.rgOffice.EditValue = False
        Me.rgOffice.Location = New System.Drawing.Point(154, 55)
        Me.rgOffice.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.rgOffice.Name = "rgOffice"
        Me.rgOffice.Properties.AccessibleName = ""
        Me.rgOffice.Properties.AccessibleRole = System.Windows.Forms.AccessibleRole.ButtonDropDownGrid
        Me.rgOffice.Properties.Appearance.BackColor = System.Drawing.Color.LightGoldenrodYellow
        Me.rgOffice.Properties.Appearance.Options.UseBackColor = True
        Me.rgOffice.Properties.Columns = 2
        Me.rgOffice.Properties.Items.AddRange(New DevExpress.XtraEditors.Controls.RadioGroupItem() {New DevExpress.XtraEditors.Controls.RadioGroupItem("BackOffice", "Back Office"), New DevExpress.XtraEditors.Controls.RadioGroupItem("FrontOffice", "Front Office")})
        Me.rgOffice.Size = New System.Drawing.Size(285, 58)
        ToolTipTitleItem2.Text = "Cash Transaction Type"
        ToolTipItem2.LeftIndent = 6
        ToolTipItem2.Text = "Please select Cash Transaction Type: - " & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Injection or" &
    " Withdrawal"
        SuperToolTip2.Items.Add(ToolTipTitleItem2)
        SuperToolTip2.Items.Add(ToolTipItem2)
        Me.rgOffice.SuperTip = SuperToolTip2
        Me.rgOffice.TabIndex = 2
        '
        'gcPlacement
        '
        Me.gcPlacement.Dock = System.Windows.Forms.DockStyle.Fill
        Me.gcPlacement.EmbeddedNavigator.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.gcPlacement.Location = New System.Drawing.Point(0, 0)
        Me.gcPlacement.MainView = Me.gvPlacement
        Me.gcPlacement.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.gcPlacement.Name = "gcPlacement"
        Me.gcPlacement.RepositoryItems.AddRange(New DevExpress.XtraEditors.Repository.RepositoryItem() {Me.RepositoryItemCheckEdit1, Me.RepositoryItemCalcEdit1})
        Me.gcPlacement.Size = New System.Drawing.Size(1013, 425)
        Me.gcPlacement.TabIndex = 1
        Me.gcPlacement.ViewCollection.AddRange(New DevExpress.XtraGrid.Views.Base.BaseView() {Me.gvPlacement})
        '
        'gvPlacement
        '
        Me.gvPlacement.Columns.AddRange(New DevExpress.XtraGrid.Columns.GridColumn() {Me.gcGroup, Me.gcSelection, Me.gcRollFlag, Me.gcFund, Me.gcMaturityPrinciple, Me.gcMaturityProfit, Me.gcPlaceDate, Me.gcMaturityDate, Me.gcTenor, Me.gcLimitTenor, Me.gcAmount, Me.gcLimitRuleMax, Me.gcRate, Me.gcProfit, Me.gcAdjustment, Me.gcTotal, Me.gcCashLeft, Me.gcFIDealer, Me.gcFI, Me.gcCashType, Me.gcCurrency, Me.gcBankAcc, Me.gcAccPlaceDate, Me.gcAccMaturedate, Me.gcAccruedValuation, Me.gcRemark, Me.gcStock, Me.gcCustodian, Me.gcKeyInDate, Me.gcKeyInBy, Me.gcLimitThreshold, Me.gcTempTranID, Me.gcVeto, Me.gcFundFullAmount, Me.gcCycle})
        Me.gvPlacement.DetailHeight = 431
        Me.gvPlacement.GridControl = Me.gcPlacement
        Me.gvPlacement.GroupSummary.AddRange(New DevExpress.XtraGrid.GridSummaryItem() {New DevExpress.XtraGrid.GridGroupSummaryItem(DevExpress.Data.SummaryItemType.Count, "fund", Me.gcFund, "Count={0}"), New DevExpress.XtraGrid.GridGroupSummaryItem(DevExpress.Data.SummaryItemType.Sum, "matureprinciple", Me.gcMaturityPrinciple, "SUM={0:C2}"), New DevExpress.XtraGrid.GridGroupSummaryItem(DevExpress.Data.SummaryItemType.Sum, "matureprofit", Me.gcMaturityProfit, "SUM={0:C2}"), New DevExpress.XtraGrid.GridGroupSummaryItem(DevExpress.Data.SummaryItemType.Sum, "profit", Me.gcProfit, "SUM={0:C2}"), New DevExpress.XtraGrid.GridGroupSummaryItem(DevExpress.Data.SummaryItemType.Sum, "adjustment", Me.gcAdjustment, "SUM={0:C2}"), New DevExpress.XtraGrid.GridGroupSummaryItem(DevExpress.Data.SummaryItemType.Sum, "amount", Me.gcAmount, "SUM={0:C2}")})
        Me.gvPlacement.HorzScrollVisibility = DevExpress.XtraGrid.Views.Base.ScrollVisibility.Always
        Me.gvPlacement.Name = "gvPlacement"
        Me.gvPlacement.OptionsMenu.ShowGroupSummaryEditorItem = True
        Me.gvPlacement.OptionsView.GroupDrawMode = DevExpress.XtraGrid.Views.Grid.GroupDrawMode.Office2003
        Me.gvPlacement.OptionsView.GroupFooterShowMode = DevExpress.XtraGrid.Views.Grid.GroupFooterShowMode.VisibleAlways
        Me.gvPlacement.OptionsView.ShowFooter = True
        '
        'gcGroup
        '
        Me.gcGroup.Caption = "gcGroup"
        Me.gcGroup.FieldName = "group"
        Me.gcGroup.MinWidth = 23
        Me.gcGroup.Name = "gcGroup"
        Me.gcGroup.Width = 87
        '
        'gcSelection
        '
        Me.gcSelection.AppearanceCell.BackColor = System.Drawing.Color.LightGoldenrodYellow
        Me.gcSelection.AppearanceCell.Options.UseBackColor = True
        Me.gcSelection.AppearanceCell.Options.UseTextOptions = True
        Me.gcSelection.AppearanceCell.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.gcSelection.AppearanceHeader.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold)
        Me.gcSelection.AppearanceHeader.Options.UseFont = True
        Me.gcSelection.AppearanceHeader.Options.UseTextOptions = True
        Me.gcSelection.AppearanceHeader.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.gcSelection.Caption = "gcSelection"
        Me.gcSelection.ColumnEdit = Me.RepositoryItemCheckEdit1
        Me.gcSelection.FieldName = "selection"
        Me.gcSelection.MinWidth = 23
        Me.gcSelection.Name = "gcSelection"
        Me.gcSelection.Visible = True
        Me.gcSelection.VisibleIndex = 0
        Me.gcSelection.Width = 87
        '
        'RepositoryItemCheckEdit1
        '
        Me.RepositoryItemCheckEdit1.AutoHeight = False
        Me.RepositoryItemCheckEdit1.Name = "RepositoryItemCheckEdit1"
        '
        'gcRollFlag
        '
        Me.gcRollFlag.AppearanceCell.Options.UseTextOptions = True
        Me.gcRollFlag.AppearanceCell.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.gcRollFlag.AppearanceHeader.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold)
        Me.gcRollFlag.AppearanceHeader.Options.UseFont = True
        Me.gcRollFlag.AppearanceHeader.Options.UseTextOptions = True
        Me.gcRollFlag.AppearanceHeader.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.gcRollFlag.Caption = "gcRollFlag"
        Me.gcRollFlag.FieldName = "rollflag"
        Me.gcRollFlag.MinWidth = 23
        Me.gcRollFlag.Name = "gcRollFlag"
        Me.gcRollFlag.Visible = True
        Me.gcRollFlag.VisibleIndex = 1
        Me.gcRollFlag.Width = 87
        '
        'gcFund
        '
        Me.gcFund.AppearanceCell.Options.UseTextOptions = True
        Me.gcFund.AppearanceCell.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.gcFund.AppearanceHeader.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold)
        Me.gcFund.AppearanceHeader.Options.UseFont = True
        Me.gcFund.AppearanceHeader.Options.UseTextOptions = True
        Me.gcFund.AppearanceHeader.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.gcFund.Caption = "gcFund"
        Me.gcFund.FieldName = "fund"
        Me.gcFund.MinWidth = 23
        Me.gcFund.Name = "gcFund"
        Me.gcFund.Summary.AddRange(New DevExpress.XtraGrid.GridSummaryItem() {New DevExpress.XtraGrid.GridColumnSummaryItem(DevExpress.Data.SummaryItemType.Count, "fund", "{0}")})
        Me.gcFund.Visible = True
        Me.gcFund.VisibleIndex = 2
        Me.gcFund.Width = 87
        '
        'gcMaturityPrinciple
        '
        Me.gcMaturityPrinciple.AppearanceHeader.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold)
        Me.gcMaturityPrinciple.AppearanceHeader.Options.UseFont = True
        Me.gcMaturityPrinciple.AppearanceHeader.Options.UseTextOptions = True
        Me.gcMaturityPrinciple.AppearanceHeader.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.gcMaturityPrinciple.Caption = "gcMaturityPrinciple"
        Me.gcMaturityPrinciple.DisplayFormat.FormatString = "#,##0.00;(#,##0.00);-"
        Me.gcMaturityPrinciple.DisplayFormat.FormatType = DevExpress.Utils.FormatType.Custom
        Me.gcMaturityPrinciple.FieldName = "matureprinciple"
        Me.gcMaturityPrinciple.MinWidth = 23
        Me.gcMaturityPrinciple.Name = "gcMaturityPrinciple"
        Me.gcMaturityPrinciple.Summary.AddRange(New DevExpress.XtraGrid.GridSummaryItem() {New DevExpress.XtraGrid.GridColumnSummaryItem(DevExpress.Data.SummaryItemType.Sum, "matureprinciple", "SUM={0:#,##0.00;(#,##0.00);-}")})
        Me.gcMaturityPrinciple.Visible = True
        Me.gcMaturityPrinciple.VisibleIndex = 3
        Me.gcMaturityPrinciple.Width = 87
        '
        'gcMaturityProfit
        '
        Me.gcMaturityProfit.AppearanceHeader.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold)
        Me.gcMaturityProfit.AppearanceHeader.Options.UseFont = True
        Me.gcMaturityProfit.AppearanceHeader.Options.UseTextOptions = True
        Me.gcMaturityProfit.AppearanceHeader.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.gcMaturityProfit.Caption = "gcMaturityProfit"
        Me.gcMaturityProfit.DisplayFormat.FormatString = "#,##0.00;(#,##0.00);-"
        Me.gcMaturityProfit.DisplayFormat.FormatType = DevExpress.Utils.FormatType.Custom
        Me.gcMaturityProfit.FieldName = "matureprofit"
        Me.gcMaturityProfit.MinWidth = 23
        Me.gcMaturityProfit.Name = "gcMaturityProfit"
        Me.gcMaturityProfit.Summary.AddRange(New DevExpress.XtraGrid.GridSummaryItem() {New DevExpress.XtraGrid.GridColumnSummaryItem(DevExpress.Data.SummaryItemType.Sum, "matureprofit", "SUM={0:#,##0.00;(#,##0.00);-}")})
        Me.gcMaturityProfit.Visible = True
        Me.gcMaturityProfit.VisibleIndex = 4
        Me.gcMaturityProfit.Width = 87
        '
        'gcPlaceDate
        '
        Me.gcPlaceDate.AppearanceCell.Options.UseTextOptions = True
        Me.gcPlaceDate.AppearanceCell.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.gcPlaceDate.AppearanceHeader.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold)
        Me.gcPlaceDate.AppearanceHeader.Options.UseFont = True
        Me.gcPlaceDate.AppearanceHeader.Options.UseTextOptions = True
        Me.gcPlaceDate.AppearanceHeader.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.gcPlaceDate.Caption = "gcPlaceDate"
        Me.gcPlaceDate.DisplayFormat.FormatString = "dd-MMM-yyyy"
        Me.gcPlaceDate.DisplayFormat.FormatType = DevExpress.Utils.FormatType.DateTime
        Me.gcPlaceDate.FieldName = "placedate"
        Me.gcPlaceDate.MinWidth = 23
        Me.gcPlaceDate.Name = "gcPlaceDate"
        Me.gcPlaceDate.Visible = True
        Me.gcPlaceDate.VisibleIndex = 5
        Me.gcPlaceDate.Width = 87
        '
        'gcMaturityDate
        '
        Me.gcMaturityDate.AppearanceCell.Options.UseTextOptions = True
        Me.gcMaturityDate.AppearanceCell.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.gcMaturityDate.AppearanceHeader.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold)
        Me.gcMaturityDate.AppearanceHeader.Options.UseFont = True
        Me.gcMaturityDate.AppearanceHeader.Options.UseTextOptions = True
        Me.gcMaturityDate.AppearanceHeader.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.gcMaturityDate.Caption = "gcMaturityDate"
        Me.gcMaturityDate.DisplayFormat.FormatString = "dd-MMM-yyyy"
        Me.gcMaturityDate.DisplayFormat.FormatType = DevExpress.Utils.FormatType.DateTime
        Me.gcMaturityDate.FieldName = "maturedate"
        Me.gcMaturityDate.MinWidth = 23
        Me.gcMaturityDate.Name = "gcMaturityDate"
        Me.gcMaturityDate.Visible = True
        Me.gcMaturityDate.VisibleIndex = 6
        Me.gcMaturityDate.Width = 87
        '
        'gcTenor
        '
        Me.gcTenor.AppearanceCell.Options.UseTextOptions = True
        Me.gcTenor.AppearanceCell.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.gcTenor.AppearanceHeader.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold)
        Me.gcTenor.AppearanceHeader.Options.UseFont = True
        Me.gcTenor.AppearanceHeader.Options.UseTextOptions = True
        Me.gcTenor.AppearanceHeader.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.gcTenor.Caption = "gcTenor"
        Me.gcTenor.FieldName = "tenor"
        Me.gcTenor.MinWidth = 23
        Me.gcTenor.Name = "gcTenor"
        Me.gcTenor.Visible = True
        Me.gcTenor.VisibleIndex = 7
        Me.gcTenor.Width = 87
        '
        'gcLimitTenor
        '
        Me.gcLimitTenor.AppearanceHeader.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold)
        Me.gcLimitTenor.AppearanceHeader.Options.UseFont = True
        Me.gcLimitTenor.AppearanceHeader.Options.UseTextOptions = True
        Me.gcLimitTenor.AppearanceHeader.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.gcLimitTenor.Caption = "gcLimitTenor"
        Me.gcLimitTenor.FieldName = "LimitTenor"
        Me.gcLimitTenor.MinWidth = 23
        Me.gcLimitTenor.Name = "gcLimitTenor"
        Me.gcLimitTenor.Visible = True
        Me.gcLimitTenor.VisibleIndex = 8
        Me.gcLimitTenor.Width = 87
        '
        'gcAmount
        '
        Me.gcAmount.AppearanceHeader.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold)
        Me.gcAmount.AppearanceHeader.Options.UseFont = True
        Me.gcAmount.AppearanceHeader.Options.UseTextOptions = True
        Me.gcAmount.AppearanceHeader.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.gcAmount.Caption = "gcAmount"
        Me.gcAmount.DisplayFormat.FormatString = "#,##0.00;(#,##0.00);-"
        Me.gcAmount.DisplayFormat.FormatType = DevExpress.Utils.FormatType.Custom
        Me.gcAmount.FieldName = "amount"
        Me.gcAmount.MinWidth = 23
        Me.gcAmount.Name = "gcAmount"
        Me.gcAmount.Summary.AddRange(New DevExpress.XtraGrid.GridSummaryItem() {New DevExpress.XtraGrid.GridColumnSummaryItem(DevExpress.Data.SummaryItemType.Sum, "amount", "SUM={0:#,##0.00;(#,##0.00);-}")})
        Me.gcAmount.Visible = True
        Me.gcAmount.VisibleIndex = 9
        Me.gcAmount.Width = 87
        '
        'gcLimitRuleMax
        '
        Me.gcLimitRuleMax.AppearanceHeader.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold)
        Me.gcLimitRuleMax.AppearanceHeader.Options.UseFont = True
        Me.gcLimitRuleMax.AppearanceHeader.Options.UseTextOptions = True
        Me.gcLimitRuleMax.AppearanceHeader.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.gcLimitRuleMax.Caption = "gcLimitRuleMax"
        Me.gcLimitRuleMax.FieldName = "LimitRuleMax"
        Me.gcLimitRuleMax.MinWidth = 23
        Me.gcLimitRuleMax.Name = "gcLimitRuleMax"
        Me.gcLimitRuleMax.Visible = True
        Me.gcLimitRuleMax.VisibleIndex = 10
        Me.gcLimitRuleMax.Width = 87
        '
        'gcRate
        '
        Me.gcRate.AppearanceHeader.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold)
        Me.gcRate.AppearanceHeader.Options.UseFont = True
        Me.gcRate.AppearanceHeader.Options.UseTextOptions = True
        Me.gcRate.AppearanceHeader.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.gcRate.Caption = "gcRate"
        Me.gcRate.DisplayFormat.FormatString = "#,####0.0000;(#,####0.0000);-"
        Me.gcRate.DisplayFormat.FormatType = DevExpress.Utils.FormatType.Custom
        Me.gcRate.FieldName = "rate"
        Me.gcRate.MinWidth = 23
        Me.gcRate.Name = "gcRate"
        Me.gcRate.Visible = True
        Me.gcRate.VisibleIndex = 11
        Me.gcRate.Width = 87
        '
        'gcProfit
        '
        Me.gcProfit.AppearanceHeader.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold)
        Me.gcProfit.AppearanceHeader.Options.UseFont = True
        Me.gcProfit.AppearanceHeader.Options.UseTextOptions = True
        Me.gcProfit.AppearanceHeader.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.gcProfit.Caption = "gcProfit"
        Me.gcProfit.DisplayFormat.FormatString = "#,##0.00;(#,##0.00);-"
        Me.gcProfit.DisplayFormat.FormatType = DevExpress.Utils.FormatType.Custom
        Me.gcProfit.FieldName = "profit"
        Me.gcProfit.MinWidth = 23
        Me.gcProfit.Name = "gcProfit"
        Me.gcProfit.Summary.AddRange(New DevExpress.XtraGrid.GridSummaryItem() {New DevExpress.XtraGrid.GridColumnSummaryItem(DevExpress.Data.SummaryItemType.Sum, "profit", "SUM={0:#,##0.00;(#,##0.00);-}")})
        Me.gcProfit.Visible = True
        Me.gcProfit.VisibleIndex = 12
        Me.gcProfit.Width = 87
        '
        'gcAdjustment
        '
        Me.gcAdjustment.AppearanceCell.BackColor = System.Drawing.Color.LightGoldenrodYellow
        Me.gcAdjustment.AppearanceCell.Options.UseBackColor = True
        Me.gcAdjustment.AppearanceHeader.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold)
        Me.gcAdjustment.AppearanceHeader.Options.UseFont = True
        Me.gcAdjustment.AppearanceHeader.Options.UseTextOptions = True
        Me.gcAdjustment.AppearanceHeader.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.gcAdjustment.Caption = "gcAdjustment"
        Me.gcAdjustment.ColumnEdit = Me.RepositoryItemCalcEdit1
        Me.gcAdjustment.DisplayFormat.FormatString = "#,##0.00;(#,##0.00);-"
        Me.gcAdjustment.DisplayFormat.FormatType = DevExpress.Utils.FormatType.Custom
        Me.gcAdjustment.FieldName = "adjustment"
        Me.gcAdjustment.MinWidth = 23
        Me.gcAdjustment.Name = "gcAdjustment"
        Me.gcAdjustment.Summary.AddRange(New DevExpress.XtraGrid.GridSummaryItem() {New DevExpress.XtraGrid.GridColumnSummaryItem(DevExpress.Data.SummaryItemType.Sum, "adjustment", "SUM={0:#,##0.00;(#,##0.00);-}")})
        Me.gcAdjustment.Visible = True
        Me.gcAdjustment.VisibleIndex = 13
        Me.gcAdjustment.Width = 87
        '
        'RepositoryItemCalcEdit1
        '
        Me.RepositoryItemCalcEdit1.AutoHeight = False
        Me.RepositoryItemCalcEdit1.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.RepositoryItemCalcEdit1.Name = "RepositoryItemCalcEdit1"
        '
        'gcTotal
        '
        Me.gcTotal.AppearanceHeader.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold)
        Me.gcTotal.AppearanceHeader.Options.UseFont = True
        Me.gcTotal.AppearanceHeader.Options.UseTextOptions = True
        Me.gcTotal.AppearanceHeader.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.gcTotal.Caption = "gcTotal"
        Me.gcTotal.DisplayFormat.FormatString = "#,##0.00;(#,##0.00);-"
        Me.gcTotal.DisplayFormat.FormatType = DevExpress.Utils.FormatType.Custom
        Me.gcTotal.FieldName = "total"
        Me.gcTotal.MinWidth = 23
        Me.gcTotal.Name = "gcTotal"
        Me.gcTotal.Summary.AddRange(New DevExpress.XtraGrid.GridSummaryItem() {New DevExpress.XtraGrid.GridColumnSummaryItem(DevExpress.Data.SummaryItemType.Sum, "total", "SUM={0:#,##0.00;(#,##0.00);-}")})
        Me.gcTotal.Visible = True
        Me.gcTotal.VisibleIndex = 14
        Me.gcTotal.Width = 87
        '
        'gcCashLeft
        '
        Me.gcCashLeft.Caption = "gcCashLeft"
        Me.gcCashLeft.FieldName = "cashleft"
        Me.gcCashLeft.MinWidth = 23
        Me.gcCashLeft.Name = "gcCashLeft"
        Me.gcCashLeft.Width = 87
        '
        'gcFIDealer
        '
        Me.gcFIDealer.AppearanceCell.Options.UseTextOptions = True
        Me.gcFIDealer.AppearanceCell.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.gcFIDealer.AppearanceHeader.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold)
        Me.gcFIDealer.AppearanceHeader.Options.UseFont = True
        Me.gcFIDealer.AppearanceHeader.Options.UseTextOptions = True
        Me.gcFIDealer.AppearanceHeader.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.gcFIDealer.Caption = "gcFIDealer"
        Me.gcFIDealer.FieldName = "dealer"
        Me.gcFIDealer.MinWidth = 23
        Me.gcFIDealer.Name = "gcFIDealer"
        Me.gcFIDealer.Visible = True
        Me.gcFIDealer.VisibleIndex = 15
        Me.gcFIDealer.Width = 87
        '
        'gcFI
        '
        Me.gcFI.AppearanceCell.Options.UseTextOptions = True
        Me.gcFI.AppearanceCell.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.gcFI.AppearanceHeader.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold)
        Me.gcFI.AppearanceHeader.Options.UseFont = True
        Me.gcFI.AppearanceHeader.Options.UseTextOptions = True
        Me.gcFI.AppearanceHeader.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.gcFI.Caption = "gcFI"
        Me.gcFI.FieldName = "fi"
        Me.gcFI.MinWidth = 23
        Me.gcFI.Name = "gcFI"
        Me.gcFI.Visible = True
        Me.gcFI.VisibleIndex = 16
        Me.gcFI.Width = 87
        '
        'gcCashType
        '
        Me.gcCashType.AppearanceCell.Options.UseTextOptions = True
        Me.gcCashType.AppearanceCell.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.gcCashType.AppearanceHeader.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold)
        Me.gcCashType.AppearanceHeader.Options.UseFont = True
        Me.gcCashType.AppearanceHeader.Options.UseTextOptions = True
        Me.gcCashType.AppearanceHeader.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.gcCashType.Caption = "gcCashType"
        Me.gcCashType.FieldName = "cashtype"
        Me.gcCashType.MinWidth = 23
        Me.gcCashType.Name = "gcCashType"
        Me.gcCashType.Visible = True
        Me.gcCashType.VisibleIndex = 17
        Me.gcCashType.Width = 87
        '
        'gcCurrency
        '
        Me.gcCurrency.AppearanceCell.Options.UseTextOptions = True
        Me.gcCurrency.AppearanceCell.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.gcCurrency.AppearanceHeader.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold)
        Me.gcCurrency.AppearanceHeader.Options.UseFont = True
        Me.gcCurrency.AppearanceHeader.Options.UseTextOptions = True
        Me.gcCurrency.AppearanceHeader.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.gcCurrency.Caption = "gcCurrency"
        Me.gcCurrency.FieldName = "currency"
        Me.gcCurrency.MinWidth = 23
        Me.gcCurrency.Name = "gcCurrency"
        Me.gcCurrency.Visible = True
        Me.gcCurrency.VisibleIndex = 18
        Me.gcCurrency.Width = 87
        '
        'gcBankAcc
        '
        Me.gcBankAcc.AppearanceCell.Options.UseTextOptions = True
        Me.gcBankAcc.AppearanceCell.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.gcBankAcc.AppearanceHeader.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold)
        Me.gcBankAcc.AppearanceHeader.Options.UseFont = True
        Me.gcBankAcc.AppearanceHeader.Options.UseTextOptions = True
        Me.gcBankAcc.AppearanceHeader.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.gcBankAcc.Caption = "gcBankAcc"
        Me.gcBankAcc.FieldName = "bankacc"
        Me.gcBankAcc.MinWidth = 23
        Me.gcBankAcc.Name = "gcBankAcc"
        Me.gcBankAcc.Visible = True
        Me.gcBankAcc.VisibleIndex = 19
        Me.gcBankAcc.Width = 87
        '
        'gcAccPlaceDate
        '
        Me.gcAccPlaceDate.AppearanceCell.BackColor = System.Drawing.Color.LightGoldenrodYellow
        Me.gcAccPlaceDate.AppearanceCell.Options.UseBackColor = True
        Me.gcAccPlaceDate.AppearanceCell.Options.UseTextOptions = True
        Me.gcAccPlaceDate.AppearanceCell.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.gcAccPlaceDate.AppearanceHeader.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold)
        Me.gcAccPlaceDate.AppearanceHeader.Options.UseFont = True
        Me.gcAccPlaceDate.AppearanceHeader.Options.UseTextOptions = True
        Me.gcAccPlaceDate.AppearanceHeader.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.gcAccPlaceDate.Caption = "gcAccPlaceDate"
        Me.gcAccPlaceDate.DisplayFormat.FormatString = "dd-MMM-yyyy"
        Me.gcAccPlaceDate.DisplayFormat.FormatType = DevExpress.Utils.FormatType.DateTime
        Me.gcAccPlaceDate.FieldName = "accplacedate"
        Me.gcAccPlaceDate.MinWidth = 23
        Me.gcAccPlaceDate.Name = "gcAccPlaceDate"
        Me.gcAccPlaceDate.Visible = True
        Me.gcAccPlaceDate.VisibleIndex = 20
        Me.gcAccPlaceDate.Width = 87
        '
        'gcAccMaturedate
        '
        Me.gcAccMaturedate.AppearanceCell.BackColor = System.Drawing.Color.LightGoldenrodYellow
        Me.gcAccMaturedate.AppearanceCell.Options.UseBackColor = True
        Me.gcAccMaturedate.AppearanceCell.Options.UseTextOptions = True
        Me.gcAccMaturedate.AppearanceCell.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.gcAccMaturedate.AppearanceHeader.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold)
        Me.gcAccMaturedate.AppearanceHeader.Options.UseFont = True
        Me.gcAccMaturedate.AppearanceHeader.Options.UseTextOptions = True
        Me.gcAccMaturedate.AppearanceHeader.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.gcAccMaturedate.Caption = "gcAccMaturedate"
        Me.gcAccMaturedate.DisplayFormat.FormatString = "dd-MMM-yyyy"
        Me.gcAccMaturedate.DisplayFormat.FormatType = DevExpress.Utils.FormatType.DateTime
        Me.gcAccMaturedate.FieldName = "accmaturedate"
        Me.gcAccMaturedate.MinWidth = 23
        Me.gcAccMaturedate.Name = "gcAccMaturedate"
        Me.gcAccMaturedate.Visible = True
        Me.gcAccMaturedate.VisibleIndex = 21
        Me.gcAccMaturedate.Width = 87
        '
        'gcAccruedValuation
        '
        Me.gcAccruedValuation.AppearanceCell.Options.UseTextOptions = True
        Me.gcAccruedValuation.AppearanceCell.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.gcAccruedValuation.AppearanceHeader.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold)
        Me.gcAccruedValuation.AppearanceHeader.Options.UseFont = True
        Me.gcAccruedValuation.AppearanceHeader.Options.UseTextOptions = True
        Me.gcAccruedValuation.AppearanceHeader.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.gcAccruedValuation.Caption = "gcAccruedValuation"
        Me.gcAccruedValuation.FieldName = "valuationmethod"
        Me.gcAccruedValuation.MinWidth = 23
        Me.gcAccruedValuation.Name = "gcAccruedValuation"
        Me.gcAccruedValuation.Visible = True
        Me.gcAccruedValuation.VisibleIndex = 22
        Me.gcAccruedValuation.Width = 87
        '
        'gcRemark
        '
        Me.gcRemark.AppearanceHeader.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold)
        Me.gcRemark.AppearanceHeader.Options.UseFont = True
        Me.gcRemark.AppearanceHeader.Options.UseTextOptions = True
        Me.gcRemark.AppearanceHeader.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.gcRemark.Caption = "gcRemark"
        Me.gcRemark.FieldName = "remark"
        Me.gcRemark.MinWidth = 23
        Me.gcRemark.Name = "gcRemark"
        Me.gcRemark.Visible = True
        Me.gcRemark.VisibleIndex = 23
        Me.gcRemark.Width = 87
        '
        'gcStock
        '
        Me.gcStock.Caption = "gcStock"
        Me.gcStock.FieldName = "stock"
        Me.gcStock.MinWidth = 23
        Me.gcStock.Name = "gcStock"
        Me.gcStock.Width = 87
        '
        'gcCustodian
        '
        Me.gcCustodian.Caption = "gcCustodian"
        Me.gcCustodian.FieldName = "custodian"
        Me.gcCustodian.MinWidth = 23
        Me.gcCustodian.Name = "gcCustodian"
        Me.gcCustodian.Width = 87
        '
        'gcKeyInDate
        '
        Me.gcKeyInDate.Caption = "gcKeyInDate"
        Me.gcKeyInDate.FieldName = "keyindate"
        Me.gcKeyInDate.MinWidth = 23
        Me.gcKeyInDate.Name = "gcKeyInDate"
        Me.gcKeyInDate.Width = 87
        '
        'gcKeyInBy
        '
        Me.gcKeyInBy.Caption = "gcKeyInBy"
        Me.gcKeyInBy.FieldName = "keyinby"
        Me.gcKeyInBy.MinWidth = 23
        Me.gcKeyInBy.Name = "gcKeyInBy"
        Me.gcKeyInBy.Width = 87
        '
        'gcLimitThreshold
        '
        Me.gcLimitThreshold.Caption = "gcLimitThreshold"
        Me.gcLimitThreshold.FieldName = "LimitThreshold"
        Me.gcLimitThreshold.MinWidth = 23
        Me.gcLimitThreshold.Name = "gcLimitThreshold"
        Me.gcLimitThreshold.Width = 87
        '
        'gcTempTranID
        '
        Me.gcTempTranID.Caption = "gcTempTranID"
        Me.gcTempTranID.FieldName = "TempTranID"
        Me.gcTempTranID.MinWidth = 23
        Me.gcTempTranID.Name = "gcTempTranID"
        Me.gcTempTranID.Width = 87
        '
        'gcVeto
        '
        Me.gcVeto.AppearanceHeader.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold)
        Me.gcVeto.AppearanceHeader.Options.UseFont = True
        Me.gcVeto.AppearanceHeader.Options.UseTextOptions = True
        Me.gcVeto.AppearanceHeader.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.gcVeto.Caption = "gcVeto"
        Me.gcVeto.FieldName = "Veto"
        Me.gcVeto.MinWidth = 23
        Me.gcVeto.Name = "gcVeto"
        Me.gcVeto.Visible = True
        Me.gcVeto.VisibleIndex = 24
        Me.gcVeto.Width = 87
        '
        'gcFundFullAmount
        '
        Me.gcFundFullAmount.Caption = "gcFundFullAmount"
        Me.gcFundFullAmount.FieldName = "fundamount"
        Me.gcFundFullAmount.MinWidth = 23
        Me.gcFundFullAmount.Name = "gcFundFullAmount"
        Me.gcFundFullAmount.Width = 87
        '
        'gcCycle
        '
        Me.gcCycle.Caption = "gcCycle"
        Me.gcCycle.FieldName = "cycle"
        Me.gcCycle.MinWidth = 23
        Me.gcCycle.Name = "gcCycle"
        Me.gcCycle.Width = 87
        '
        'PanelControl1
        '
        Me.PanelControl1.Controls.Add(Me.PanelControl2)
        Me.PanelControl1.Controls.Add(Me.gcPlacementBatchUpload)
        Me.PanelControl1.Dock = System.Windows.Forms.DockStyle.Top
        Me.PanelControl1.Location = New System.Drawing.Point(0, 0)
        Me.PanelControl1.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.PanelControl1.Name = "PanelControl1"
        Me.PanelControl1.Size = New System.Drawing.Size(1013, 240)
        Me.PanelControl1.TabIndex = 5
        '
        'PanelControl2
        '
        Me.PanelControl2.Appearance.BackColor = System.Drawing.Color.Transparent
        Me.PanelControl2.Appearance.Options.UseBackColor = True
        Me.PanelControl2.BorderStyle = DevExpress.XtraEditors.Controls.BorderStyles.NoBorder
        Me.PanelControl2.Controls.Add(Me.btnGenerateFile)
        Me.PanelControl2.Controls.Add(Me.btnBatchUpload)
        Me.PanelControl2.Controls.Add(Me.btnUpload)
        Me.PanelControl2.Dock = System.Windows.Forms.DockStyle.Right
        Me.PanelControl2.Location = New System.Drawing.Point(561, 2)
        Me.PanelControl2.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.PanelControl2.Name = "PanelControl2"
        Me.PanelControl2.Size = New System.Drawing.Size(450, 236)
        Me.PanelControl2.TabIndex = 1
        '
        'btnGenerateFile
        '
        Me.btnGenerateFile.AccessibleRole = System.Windows.Forms.AccessibleRole.None
        Me.btnGenerateFile.ImageOptions.Image = CType(resources.GetObject("btnGenerateFile.ImageOptions.Image"), System.Drawing.Image)
        Me.btnGenerateFile.ImageOptions.Location = DevExpress.XtraEditors.ImageLocation.MiddleCenter
        Me.btnGenerateFile.Location = New System.Drawing.Point(286, 17)
        Me.btnGenerateFile.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.btnGenerateFile.Name = "btnGenerateFile"
        Me.btnGenerateFile.Size = New System.Drawing.Size(161, 92)
        Me.btnGenerateFile.TabIndex = 20
        Me.btnGenerateFile.Text = "btnGenerateFile"
        '
        'btnBatchUpload
        '
        Me.btnBatchUpload.AccessibleRole = System.Windows.Forms.AccessibleRole.None
        Me.btnBatchUpload.ImageOptions.Image = CType(resources.GetObject("btnBatchUpload.ImageOptions.Image"), System.Drawing.Image)
        Me.btnBatchUpload.ImageOptions.Location = DevExpress.XtraEditors.ImageLocation.MiddleCenter
        Me.btnBatchUpload.Location = New System.Drawing.Point(167, 137)
        Me.btnBatchUpload.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.btnBatchUpload.Name = "btnBatchUpload"
        Me.btnBatchUpload.Size = New System.Drawing.Size(136, 92)
        Me.btnBatchUpload.TabIndex = 19
        Me.btnBatchUpload.Text = "btnBatchUpload"
        '
        'btnUpload
        '
        Me.btnUpload.AccessibleRole = System.Windows.Forms.AccessibleRole.None
        Me.btnUpload.ImageOptions.Image = CType(resources.GetObject("btnUpload.ImageOptions.Image"), System.Drawing.Image)
        Me.btnUpload.ImageOptions.Location = DevExpress.XtraEditors.ImageLocation.MiddleCenter
        Me.btnUpload.Location = New System.Drawing.Point(310, 137)
        Me.btnUpload.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.btnUpload.Name = "btnUpload"
        Me.btnUpload.Size = New System.Drawing.Size(136, 92)
        Me.btnUpload.TabIndex = 18
        Me.btnUpload.Text = "btnUpload"
        '
        'Panel1
        '
        Me.Panel1.Controls.Add(Me.gcPlacement)
        Me.Panel1.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Panel1.Location = New System.Drawing.Point(0, 240)
        Me.Panel1.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.Panel1.Name = "Panel1"
        Me.Panel1.Size = New System.Drawing.Size(1013, 425)
        Me.Panel1.TabIndex = 6
        '
        'UCRPPlacementBatchUpload
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(7.0!, 16.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.Controls.Add(Me.Panel1)
        Me.Controls.Add(Me.PanelControl1)
        Me.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.Name = "UCRPPlacementBatchUpload"
        Me.Size = New System.Drawing.Size(1013, 665)
        CType(Me.gcPlacementBatchUpload, System.ComponentModel.ISupportInitialize).EndInit()
        Me.gcPlacementBatchUpload.ResumeLayout(False)
        Me.gcPlacementBatchUpload.PerformLayout()
        CType(Me.rgOmnibus.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.rgOffice.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.gcPlacement, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.gvPlacement, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.RepositoryItemCheckEdit1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.RepositoryItemCalcEdit1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PanelControl1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.PanelControl1.ResumeLayout(False)
        CType(Me.PanelControl2, System.ComponentModel.ISupportInitialize).EndInit()
        Me.PanelControl2.ResumeLayout(False)
        Me.Panel1.ResumeLayout(False)
        Me.ResumeLayout(False)

    End Sub

End Class
