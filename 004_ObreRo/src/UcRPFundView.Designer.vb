Partial Class UcRPFundView
    Inherits DevExpress.XtraEditors.XtraUserControl

    'Required by the Windows Form Designer
    'It can be modified using the Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()>
    Private Sub InitializeComponent()
        Dim GridFormatRule1 As DevExpress.XtraGrid.GridFormatRule = New DevExpress.XtraGrid.GridFormatRule()
        Dim FormatConditionRuleValue1 As DevExpress.XtraEditors.FormatConditionRuleValue = New DevExpress.XtraEditors.FormatConditionRuleValue()
        Dim GridFormatRule2 As DevExpress.XtraGrid.GridFormatRule = New DevExpress.XtraGrid.GridFormatRule()
        Dim FormatConditionRuleValue2 As DevExpress.XtraEditors.FormatConditionRuleValue = New DevExpress.XtraEditors.FormatConditionRuleValue()
        Dim GridFormatRule3 As DevExpress.XtraGrid.GridFormatRule = New DevExpress.XtraGrid.GridFormatRule()
        Dim FormatConditionRuleValue3 As DevExpress.XtraEditors.FormatConditionRuleValue = New DevExpress.XtraEditors.FormatConditionRuleValue()
        Dim XyDiagram1 As DevExpress.XtraCharts.XYDiagram = New DevExpress.XtraCharts.XYDiagram()
        Dim Series1 As DevExpress.XtraCharts.Series = New DevExpress.XtraCharts.Series()
        Dim PointSeriesLabel1 As DevExpress.XtraCharts.PointSeriesLabel = New DevExpress.XtraCharts.PointSeriesLabel()
        Dim SplineAreaSeriesView1 As DevExpress.XtraCharts.SplineAreaSeriesView = New DevExpress.XtraCharts.SplineAreaSeriesView()
        Dim SplineAreaSeriesView2 As DevExpress.XtraCharts.SplineAreaSeriesView = New DevExpress.XtraCharts.SplineAreaSeriesView()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(UcRPFundView))
        Me.GvColTTrade = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.GvColUnGnLPercent = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.GvColUnGnL = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.TabPaneOther = New DevExpress.XtraBars.Navigation.TabPane()
        Me.TabPageKLSESector = New DevExpress.XtraBars.Navigation.TabNavigationPage()
        Me.GridKLSESector = New DevExpress.XtraGrid.GridControl()
        Me.GridViewKLSESector = New DevExpress.XtraGrid.Views.Grid.GridView()
        Me.GvColKLSESectorName = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.GvColKLSESectorCode = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.GvColKLSEHolding = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.GvColKLSEFundPercent = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.GvColKLSETTrade = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.GvColKLSEWeight = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.TabPageIntSector = New DevExpress.XtraBars.Navigation.TabNavigationPage()
        Me.GridIntSector = New DevExpress.XtraGrid.GridControl()
        Me.GridViewIntSector = New DevExpress.XtraGrid.Views.Grid.GridView()
        Me.GvColIntSectorName = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.GvColIntSectorCode = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.GvColIntHolding = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.GvColIntFundPercent = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.GvColIntTTrade = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.GvColIntWeight = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.GrpAssetClass = New DevExpress.XtraEditors.GroupControl()
        Me.GridAssetClass = New DevExpress.XtraGrid.GridControl()
        Me.GridViewAssetClass = New DevExpress.XtraGrid.Views.Grid.GridView()
        Me.GvColACqAssetClass = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.GvColACAssetClass = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.GvColACAssetHolding = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.GvColACFundPercent = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.GvColACTTrade = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.PnMain = New DevExpress.XtraEditors.PanelControl()
        Me.GrpHoldings = New DevExpress.XtraEditors.GroupControl()
        Me.GridStock = New DevExpress.XtraGrid.GridControl()
        Me.GridViewStock = New DevExpress.XtraGrid.Views.Grid.GridView()
        Me.GvColStockName = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.GvColStockCode = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.GvColSector = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.GvColUnits = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.GvColFreezeUnits = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.GvColProductType = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.GvColDerivativeType = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.GvColStockCurrency = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.GvColPrice = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.GvColAvgCostSC = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.GvColAvgCost = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.GvColCostSC = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.GvColCost = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.GvColMV = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.GvColRefPrice = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.GvColMVPercent = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.GvColqAssetClass = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.GvColPurchaseYTM = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.GvColValueYTM = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.GvColAccruedInterest = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.GvColqMasterID = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.GvColPurchaseDate = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.GvColMaturityDate = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.GvColIntSector = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.GvColWeight = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.PnTop = New DevExpress.XtraEditors.PanelControl()
        Me.GrpChart = New DevExpress.XtraEditors.GroupControl()
        Me.ChartPrice = New DevExpress.XtraCharts.ChartControl()
        Me.GrpFundGroup = New DevExpress.XtraEditors.GroupControl()
        Me.LblFundGrpValue = New DevExpress.XtraEditors.LabelControl()
        Me.LblFundGrp = New DevExpress.XtraEditors.LabelControl()
        Me.BtnExcel = New DevExpress.XtraEditors.SimpleButton()
        Me.LblPortFolioValue = New DevExpress.XtraEditors.LabelControl()
        Me.LblIndexBenchmark = New DevExpress.XtraEditors.LabelControl()
        Me.LblPortFolioValueLabel = New DevExpress.XtraEditors.LabelControl()
        Me.LblMV = New DevExpress.XtraEditors.LabelControl()
        Me.LblFundGrpCode = New DevExpress.XtraEditors.LabelControl()
        Me.LblTotalMVLabel = New DevExpress.XtraEditors.LabelControl()
        Me.CmbIndexBenchmark = New FendarenControls.FendarenLookUpEdit()
        Me.CmbFundGrpCode = New FendarenControls.FendarenLookUpEdit()
        Me.NavBarRight = New DevExpress.XtraNavBar.NavBarControl()
        Me.NavBarGroupMain = New DevExpress.XtraNavBar.NavBarGroup()
        Me.NavBarGroupContainerMain = New DevExpress.XtraNavBar.NavBarGroupControlContainer()
        CType(Me.TabPaneOther, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.TabPaneOther.SuspendLayout()
        Me.TabPageKLSESector.SuspendLayout()
        CType(Me.GridKLSESector, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.GridViewKLSESector, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.TabPageIntSector.SuspendLayout()
        CType(Me.GridIntSector, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.GridViewIntSector, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.GrpAssetClass, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.GrpAssetClass.SuspendLayout()
        CType(Me.GridAssetClass, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.GridViewAssetClass, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PnMain, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.PnMain.SuspendLayout()
        CType(Me.GrpHoldings, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.GrpHoldings.SuspendLayout()
        CType(Me.GridStock, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.GridViewStock, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PnTop, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.PnTop.SuspendLayout()
        CType(Me.GrpChart, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.GrpChart.SuspendLayout()
        CType(Me.ChartPrice, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(XyDiagram1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(PointSeriesLabel1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(SplineAreaSeriesView1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Series1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(SplineAreaSeriesView2, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.GrpFundGroup, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.GrpFundGroup.SuspendLayout()
        CType(Me.CmbIndexBenchmark.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.CmbFundGrpCode.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.NavBarRight, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.NavBarRight.SuspendLayout()
        Me.NavBarGroupContainerMain.SuspendLayout()
        Me.SuspendLayout()
        '
        'GvColTTrade
        '
        Me.GvColTTrade.Caption = "GvColTTrade"
        Me.GvColTTrade.FieldName = "TTrade"
        Me.GvColTTrade.MinWidth = 23
        Me.GvColTTrade.Name = "GvColTTrade"
        Me.GvColTTrade.Width = 87
        '
        'GvColUnGnLPercent
        '
        Me.GvColUnGnLPercent.AppearanceHeader.Options.UseTextOptions = True
        Me.GvColUnGnLPercent.AppearanceHeader.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.GvColUnGnLPercent.Caption = "GvColUnGnLPercent"
        Me.GvColUnGnLPercent.DisplayFormat.FormatString = "n"
        Me.GvColUnGnLPercent.DisplayFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.GvColUnGnLPercent.FieldName = "UnGnLP"
        Me.GvColUnGnLPercent.MaxWidth = 87
        Me.GvColUnGnLPercent.MinWidth = 23
        Me.GvColUnGnLPercent.Name = "GvColUnGnLPercent"
        Me.GvColUnGnLPercent.Visible = True
        Me.GvColUnGnLPercent.VisibleIndex = 13
        Me.GvColUnGnLPercent.Width = 87
        '
        'GvColUnGnL
        '
        Me.GvColUnGnL.AppearanceHeader.Options.UseTextOptions = True
        Me.GvColUnGnL.AppearanceHeader.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.GvColUnGnL.Caption = "GvColUnGnL"
        Me.GvColUnGnL.DisplayFormat.FormatString = "n"
        Me.GvColUnGnL.DisplayFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.GvColUnGnL.FieldName = "UnGnL"
        Me.GvColUnGnL.MaxWidth = 87
        Me.GvColUnGnL.MinWidth = 23
        Me.GvColUnGnL.Name = "GvColUnGnL"
        Me.GvColUnGnL.Visible = True
        Me.GvColUnGnL.VisibleIndex = 12
        Me.GvColUnGnL.Width = 82
        '
        'TabPaneOther
        '
        Me.TabPaneOther.Controls.Add(Me.TabPageKLSESector)
        Me.TabPaneOther.Controls.Add(Me.TabPageIntSector)
        Me.TabPaneOther.Dock = System.Windows.Forms.DockStyle.Fill
        Me.TabPaneOther.Location = New System.Drawing.Point(0, 250)
        Me.TabPaneOther.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.TabPaneOther.Name = "TabPaneOther"
        Me.TabPaneOther.Pages.AddRange(New DevExpress.XtraBars.Navigation.NavigationPageBase() {Me.TabPageKLSESector, Me.TabPageIntSector})
        Me.TabPaneOther.RegularSize = New System.Drawing.Size(467, 436)
        Me.TabPaneOther.SelectedPage = Me.TabPageKLSESector
        Me.TabPaneOther.Size = New System.Drawing.Size(467, 436)
        Me.TabPaneOther.TabIndex = 3
        Me.TabPaneOther.Text = "TabPane1"
        '
        'TabPageKLSESector
        '
        Me.TabPageKLSESector.Caption = "KLSE Sector"
        Me.TabPageKLSESector.Controls.Add(Me.GridKLSESector)
        Me.TabPageKLSESector.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.TabPageKLSESector.Name = "TabPageKLSESector"
        Me.TabPageKLSESector.Size = New System.Drawing.Size(467, 390)
        '
        'GridKLSESector
        '
        Me.GridKLSESector.Dock = System.Windows.Forms.DockStyle.Fill
        Me.GridKLSESector.EmbeddedNavigator.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.GridKLSESector.Location = New System.Drawing.Point(0, 0)
        Me.GridKLSESector.MainView = Me.GridViewKLSESector
        Me.GridKLSESector.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.GridKLSESector.Name = "GridKLSESector"
        Me.GridKLSESector.Size = New System.Drawing.Size(467, 390)
        Me.GridKLSESector.TabIndex = 0
        Me.GridKLSESector.ViewCollection.AddRange(New DevExpress.XtraGrid.Views.Base.BaseView() {Me.GridViewKLSESector})
        '
        'GridViewKLSESector
        '
        Me.GridViewKLSESector.Columns.AddRange(New DevExpress.XtraGrid.Columns.GridColumn() {Me.GvColKLSESectorName, Me.GvColKLSESectorCode, Me.GvColKLSEHolding, Me.GvColKLSEFundPercent, Me.GvColKLSETTrade, Me.GvColKLSEWeight})
        Me.GridViewKLSESector.DetailHeight = 431
        Me.GridViewKLSESector.GridControl = Me.GridKLSESector
        Me.GridViewKLSESector.Name = "GridViewKLSESector"
        Me.GridViewKLSESector.OptionsBehavior.Editable = False
        Me.GridViewKLSESector.OptionsCustomization.AllowGroup = False
        Me.GridViewKLSESector.OptionsView.ShowGroupPanel = False
        Me.GridViewKLSESector.SortInfo.AddRange(New DevExpress.XtraGrid.Columns.GridColumnSortInfo() {New DevExpress.XtraGrid.Columns.GridColumnSortInfo(Me.GvColKLSEHolding, DevExpress.Data.ColumnSortOrder.Descending)})
        '
        'GvColKLSESectorName
        '
        Me.GvColKLSESectorName.Caption = "GvColKLSESectorName"
        Me.GvColKLSESectorName.FieldName = "SectorName"
        Me.GvColKLSESectorName.MinWidth = 23
        Me.GvColKLSESectorName.Name = "GvColKLSESectorName"
        Me.GvColKLSESectorName.Visible = True
        Me.GvColKLSESectorName.VisibleIndex = 0
        Me.GvColKLSESectorName.Width = 146
        '
        'GvColKLSESectorCode
        '
        Me.GvColKLSESectorCode.Caption = "-"
        Me.GvColKLSESectorCode.FieldName = "qKLSESector"
        Me.GvColKLSESectorCode.MinWidth = 23
        Me.GvColKLSESectorCode.Name = "GvColKLSESectorCode"
        Me.GvColKLSESectorCode.Width = 31
        '
        'GvColKLSEHolding
        '
        Me.GvColKLSEHolding.AppearanceHeader.Options.UseTextOptions = True
        Me.GvColKLSEHolding.AppearanceHeader.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.GvColKLSEHolding.Caption = "GvColKLSEHolding"
        Me.GvColKLSEHolding.DisplayFormat.FormatString = "n"
        Me.GvColKLSEHolding.DisplayFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.GvColKLSEHolding.FieldName = "Holding"
        Me.GvColKLSEHolding.MinWidth = 23
        Me.GvColKLSEHolding.Name = "GvColKLSEHolding"
        Me.GvColKLSEHolding.Summary.AddRange(New DevExpress.XtraGrid.GridSummaryItem() {New DevExpress.XtraGrid.GridColumnSummaryItem(DevExpress.Data.SummaryItemType.Sum, "Holding", "#,#")})
        Me.GvColKLSEHolding.Visible = True
        Me.GvColKLSEHolding.VisibleIndex = 1
        Me.GvColKLSEHolding.Width = 174
        '
        'GvColKLSEFundPercent
        '
        Me.GvColKLSEFundPercent.AppearanceHeader.Options.UseTextOptions = True
        Me.GvColKLSEFundPercent.AppearanceHeader.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.GvColKLSEFundPercent.Caption = "gvColFundPercent"
        Me.GvColKLSEFundPercent.FieldName = "FundP"
        Me.GvColKLSEFundPercent.MaxWidth = 87
        Me.GvColKLSEFundPercent.MinWidth = 23
        Me.GvColKLSEFundPercent.Name = "GvColKLSEFundPercent"
        Me.GvColKLSEFundPercent.Visible = True
        Me.GvColKLSEFundPercent.VisibleIndex = 2
        Me.GvColKLSEFundPercent.Width = 76
        '
        'GvColKLSETTrade
        '
        Me.GvColKLSETTrade.Caption = "GvColKLSETTrade"
        Me.GvColKLSETTrade.FieldName = "TTrade"
        Me.GvColKLSETTrade.MinWidth = 23
        Me.GvColKLSETTrade.Name = "GvColKLSETTrade"
        Me.GvColKLSETTrade.Width = 87
        '
        'GvColKLSEWeight
        '
        Me.GvColKLSEWeight.AppearanceHeader.Options.UseTextOptions = True
        Me.GvColKLSEWeight.AppearanceHeader.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.GvColKLSEWeight.Caption = "GvColKLSEWeight"
        Me.GvColKLSEWeight.DisplayFormat.FormatString = "f4"
        Me.GvColKLSEWeight.DisplayFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.GvColKLSEWeight.FieldName = "Weight"
        Me.GvColKLSEWeight.MinWidth = 23
        Me.GvColKLSEWeight.Name = "GvColKLSEWeight"
        Me.GvColKLSEWeight.Width = 87
        '
        'TabPageIntSector
        '
        Me.TabPageIntSector.Caption = "Internal Sector"
        Me.TabPageIntSector.Controls.Add(Me.GridIntSector)
        Me.TabPageIntSector.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.TabPageIntSector.Name = "TabPageIntSector"
        Me.TabPageIntSector.Size = New System.Drawing.Size(467, 391)
        '
        'GridIntSector
        '
        Me.GridIntSector.Dock = System.Windows.Forms.DockStyle.Fill
        Me.GridIntSector.EmbeddedNavigator.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.GridIntSector.Location = New System.Drawing.Point(0, 0)
        Me.GridIntSector.MainView = Me.GridViewIntSector
        Me.GridIntSector.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.GridIntSector.Name = "GridIntSector"
        Me.GridIntSector.Size = New System.Drawing.Size(467, 391)
        Me.GridIntSector.TabIndex = 1
        Me.GridIntSector.ViewCollection.AddRange(New DevExpress.XtraGrid.Views.Base.BaseView() {Me.GridViewIntSector})
        '
        'GridViewIntSector
        '
        Me.GridViewIntSector.Columns.AddRange(New DevExpress.XtraGrid.Columns.GridColumn() {Me.GvColIntSectorName, Me.GvColIntSectorCode, Me.GvColIntHolding, Me.GvColIntFundPercent, Me.GvColIntTTrade, Me.GvColIntWeight})
        Me.GridViewIntSector.DetailHeight = 431
        Me.GridViewIntSector.GridControl = Me.GridIntSector
        Me.GridViewIntSector.Name = "GridViewIntSector"
        Me.GridViewIntSector.OptionsBehavior.Editable = False
        Me.GridViewIntSector.OptionsCustomization.AllowGroup = False
        Me.GridViewIntSector.OptionsView.ShowGroupPanel = False
        Me.GridViewIntSector.SortInfo.AddRange(New DevExpress.XtraGrid.Columns.GridColumnSortInfo() {New DevExpress.XtraGrid.Columns.GridColumnSortInfo(Me.GvColIntHolding, DevExpress.Data.ColumnSortOrder.Descending)})
        '
        'GvColIntSectorName
        '
        Me.GvColIntSectorName.Caption = "GvColIntSectorName"
        Me.GvColIntSectorName.FieldName = "SectorName"
        Me.GvColIntSectorName.MinWidth = 23
        Me.GvColIntSectorName.Name = "GvColIntSectorName"
        Me.GvColIntSectorName.Visible = True
        Me.GvColIntSectorName.VisibleIndex = 0
        Me.GvColIntSectorName.Width = 146
        '
        'GvColIntSectorCode
        '
        Me.GvColIntSectorCode.Caption = "-"
        Me.GvColIntSectorCode.FieldName = "qIntSector"
        Me.GvColIntSectorCode.MinWidth = 23
        Me.GvColIntSectorCode.Name = "GvColIntSectorCode"
        Me.GvColIntSectorCode.Width = 31
        '
        'GvColIntHolding
        '
        Me.GvColIntHolding.AppearanceHeader.Options.UseTextOptions = True
        Me.GvColIntHolding.AppearanceHeader.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.GvColIntHolding.Caption = "GvColIntHolding"
        Me.GvColIntHolding.DisplayFormat.FormatString = "n"
        Me.GvColIntHolding.DisplayFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.GvColIntHolding.FieldName = "Holding"
        Me.GvColIntHolding.MinWidth = 23
        Me.GvColIntHolding.Name = "GvColIntHolding"
        Me.GvColIntHolding.Summary.AddRange(New DevExpress.XtraGrid.GridSummaryItem() {New DevExpress.XtraGrid.GridColumnSummaryItem(DevExpress.Data.SummaryItemType.Sum, "Holding", "#,#")})
        Me.GvColIntHolding.Visible = True
        Me.GvColIntHolding.VisibleIndex = 1
        Me.GvColIntHolding.Width = 191
        '
        'GvColIntFundPercent
        '
        Me.GvColIntFundPercent.AppearanceHeader.Options.UseTextOptions = True
        Me.GvColIntFundPercent.AppearanceHeader.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.GvColIntFundPercent.Caption = "GvColIntFundPercent"
        Me.GvColIntFundPercent.FieldName = "FundP"
        Me.GvColIntFundPercent.MaxWidth = 87
        Me.GvColIntFundPercent.MinWidth = 23
        Me.GvColIntFundPercent.Name = "GvColIntFundPercent"
        Me.GvColIntFundPercent.Visible = True
        Me.GvColIntFundPercent.VisibleIndex = 2
        Me.GvColIntFundPercent.Width = 76
        '
        'GvColIntTTrade
        '
        Me.GvColIntTTrade.Caption = "GvColIntTTrade"
        Me.GvColIntTTrade.FieldName = "TTrade"
        Me.GvColIntTTrade.MinWidth = 23
        Me.GvColIntTTrade.Name = "GvColIntTTrade"
        Me.GvColIntTTrade.Width = 87
        '
        'GvColIntWeight
        '
        Me.GvColIntWeight.AppearanceHeader.Options.UseTextOptions = True
        Me.GvColIntWeight.AppearanceHeader.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.GvColIntWeight.Caption = "GvColIntWeight"
        Me.GvColIntWeight.DisplayFormat.FormatString = "f4"
        Me.GvColIntWeight.DisplayFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.GvColIntWeight.FieldName = "Weight"
        Me.GvColIntWeight.MinWidth = 23
        Me.GvColIntWeight.Name = "GvColIntWeight"
        Me.GvColIntWeight.Width = 87
        '
        'GrpAssetClass
        '
        Me.GrpAssetClass.Controls.Add(Me.GridAssetClass)
        Me.GrpAssetClass.Dock = System.Windows.Forms.DockStyle.Top
        Me.GrpAssetClass.Location = New System.Drawing.Point(0, 0)
        Me.GrpAssetClass.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.GrpAssetClass.Name = "GrpAssetClass"
        Me.GrpAssetClass.Size = New System.Drawing.Size(467, 250)
        Me.GrpAssetClass.TabIndex = 2
        Me.GrpAssetClass.Text = "GrpAssetClass"
        '
        'GridAssetClass
        '
        Me.GridAssetClass.Dock = System.Windows.Forms.DockStyle.Fill
        Me.GridAssetClass.EmbeddedNavigator.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.GridAssetClass.Location = New System.Drawing.Point(2, 28)
        Me.GridAssetClass.MainView = Me.GridViewAssetClass
        Me.GridAssetClass.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.GridAssetClass.Name = "GridAssetClass"
        Me.GridAssetClass.Size = New System.Drawing.Size(463, 220)
        Me.GridAssetClass.TabIndex = 0
        Me.GridAssetClass.ViewCollection.AddRange(New DevExpress.XtraGrid.Views.Base.BaseView() {Me.GridViewAssetClass})
        '
        'GridViewAssetClass
        '
        Me.GridViewAssetClass.Columns.AddRange(New DevExpress.XtraGrid.Columns.GridColumn() {Me.GvColACqAssetClass, Me.GvColACAssetClass, Me.GvColACAssetHolding, Me.GvColACFundPercent, Me.GvColACTTrade})
        Me.GridViewAssetClass.DetailHeight = 431
        Me.GridViewAssetClass.GridControl = Me.GridAssetClass
        Me.GridViewAssetClass.Name = "GridViewAssetClass"
        Me.GridViewAssetClass.OptionsBehavior.Editable = False
        Me.GridViewAssetClass.OptionsCustomization.AllowGroup = False
        Me.GridViewAssetClass.OptionsView.ShowGroupPanel = False
        Me.GridViewAssetClass.SortInfo.AddRange(New DevExpress.XtraGrid.Columns.GridColumnSortInfo() {New DevExpress.XtraGrid.Columns.GridColumnSortInfo(Me.GvColACAssetHolding, DevExpress.Data.ColumnSortOrder.Descending)})
        '
        'GvColACqAssetClass
        '
        Me.GvColACqAssetClass.AppearanceHeader.Options.UseTextOptions = True
        Me.GvColACqAssetClass.AppearanceHeader.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.GvColACqAssetClass.Caption = "-"
        Me.GvColACqAssetClass.FieldName = "qAssetClass"
        Me.GvColACqAssetClass.MinWidth = 23
        Me.GvColACqAssetClass.Name = "GvColACqAssetClass"
        Me.GvColACqAssetClass.Visible = True
        Me.GvColACqAssetClass.VisibleIndex = 0
        Me.GvColACqAssetClass.Width = 43
        '
        'GvColACAssetClass
        '
        Me.GvColACAssetClass.Caption = "GvColACAssetClass"
        Me.GvColACAssetClass.FieldName = "AssetClass"
        Me.GvColACAssetClass.MinWidth = 23
        Me.GvColACAssetClass.Name = "GvColACAssetClass"
        Me.GvColACAssetClass.Visible = True
        Me.GvColACAssetClass.VisibleIndex = 1
        Me.GvColACAssetClass.Width = 136
        '
        'GvColACAssetHolding
        '
        Me.GvColACAssetHolding.AppearanceHeader.Options.UseTextOptions = True
        Me.GvColACAssetHolding.AppearanceHeader.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.GvColACAssetHolding.Caption = "GvColACAssetHolding"
        Me.GvColACAssetHolding.DisplayFormat.FormatString = "n"
        Me.GvColACAssetHolding.DisplayFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.GvColACAssetHolding.FieldName = "Holding"
        Me.GvColACAssetHolding.MinWidth = 23
        Me.GvColACAssetHolding.Name = "GvColACAssetHolding"
        Me.GvColACAssetHolding.Summary.AddRange(New DevExpress.XtraGrid.GridSummaryItem() {New DevExpress.XtraGrid.GridColumnSummaryItem(DevExpress.Data.SummaryItemType.Sum, "Holding", "#,#")})
        Me.GvColACAssetHolding.Visible = True
        Me.GvColACAssetHolding.VisibleIndex = 2
        Me.GvColACAssetHolding.Width = 176
        '
        'GvColACFundPercent
        '
        Me.GvColACFundPercent.AppearanceHeader.Options.UseTextOptions = True
        Me.GvColACFundPercent.AppearanceHeader.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.GvColACFundPercent.Caption = "GvColACFundPercent"
        Me.GvColACFundPercent.FieldName = "FundP"
        Me.GvColACFundPercent.MaxWidth = 87
        Me.GvColACFundPercent.MinWidth = 23
        Me.GvColACFundPercent.Name = "GvColACFundPercent"
        Me.GvColACFundPercent.Visible = True
        Me.GvColACFundPercent.VisibleIndex = 3
        Me.GvColACFundPercent.Width = 76
        '
        'GvColACTTrade
        '
        Me.GvColACTTrade.Caption = "GvColACTTrade"
        Me.GvColACTTrade.FieldName = "TTrade"
        Me.GvColACTTrade.MinWidth = 23
        Me.GvColACTTrade.Name = "GvColACTTrade"
        Me.GvColACTTrade.Width = 87
        '
        'PnMain
        '
        Me.PnMain.Controls.Add(Me.GrpHoldings)
        Me.PnMain.Controls.Add(Me.PnTop)
        Me.PnMain.Dock = System.Windows.Forms.DockStyle.Fill
        Me.PnMain.Location = New System.Drawing.Point(0, 0)
        Me.PnMain.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.PnMain.Name = "PnMain"
        Me.PnMain.Size = New System.Drawing.Size(1026, 738)
        Me.PnMain.TabIndex = 2
        '
        'GrpHoldings
        '
        Me.GrpHoldings.Controls.Add(Me.GridStock)
        Me.GrpHoldings.Dock = System.Windows.Forms.DockStyle.Fill
        Me.GrpHoldings.Location = New System.Drawing.Point(2, 279)
        Me.GrpHoldings.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.GrpHoldings.Name = "GrpHoldings"
        Me.GrpHoldings.Size = New System.Drawing.Size(1022, 457)
        Me.GrpHoldings.TabIndex = 1
        Me.GrpHoldings.Text = "GrpHoldings"
        '
        'GridStock
        '
        Me.GridStock.Cursor = System.Windows.Forms.Cursors.Default
        Me.GridStock.Dock = System.Windows.Forms.DockStyle.Fill
        Me.GridStock.EmbeddedNavigator.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.GridStock.Location = New System.Drawing.Point(2, 28)
        Me.GridStock.MainView = Me.GridViewStock
        Me.GridStock.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.GridStock.Name = "GridStock"
        Me.GridStock.Size = New System.Drawing.Size(1018, 427)
        Me.GridStock.TabIndex = 1
        Me.GridStock.ViewCollection.AddRange(New DevExpress.XtraGrid.Views.Base.BaseView() {Me.GridViewStock})
        '
        'GridViewStock
        '
        Me.GridViewStock.Columns.AddRange(New DevExpress.XtraGrid.Columns.GridColumn() {Me.GvColStockName, Me.GvColStockCode, Me.GvColSector, Me.GvColUnits, Me.GvColFreezeUnits, Me.GvColProductType, Me.GvColDerivativeType, Me.GvColStockCurrency, Me.GvColPrice, Me.GvColAvgCostSC, Me.GvColAvgCost, Me.GvColCostSC, Me.GvColCost, Me.GvColMV, Me.GvColRefPrice, Me.GvColMVPercent, Me.GvColUnGnL, Me.GvColUnGnLPercent, Me.GvColTTrade, Me.GvColqAssetClass, Me.GvColPurchaseYTM, Me.GvColValueYTM, Me.GvColAccruedInterest, Me.GvColqMasterID, Me.GvColPurchaseDate, Me.GvColMaturityDate, Me.GvColIntSector, Me.GvColWeight})
        Me.GridViewStock.DetailHeight = 431
        GridFormatRule1.ApplyToRow = True
        GridFormatRule1.Column = Me.GvColTTrade
        GridFormatRule1.Name = "Format0"
        FormatConditionRuleValue1.Appearance.BackColor = System.Drawing.Color.PaleGreen
        FormatConditionRuleValue1.Appearance.Options.UseBackColor = True
        FormatConditionRuleValue1.Condition = DevExpress.XtraEditors.FormatCondition.NotEqual
        FormatConditionRuleValue1.Value1 = "0"
        GridFormatRule1.Rule = FormatConditionRuleValue1
        GridFormatRule2.Column = Me.GvColUnGnLPercent
        GridFormatRule2.Name = "Format1"
        FormatConditionRuleValue2.Appearance.ForeColor = System.Drawing.Color.Crimson
        FormatConditionRuleValue2.Appearance.Options.UseForeColor = True
        FormatConditionRuleValue2.Condition = DevExpress.XtraEditors.FormatCondition.Less
        FormatConditionRuleValue2.Value1 = "0"
        GridFormatRule2.Rule = FormatConditionRuleValue2
        GridFormatRule3.Column = Me.GvColUnGnL
        GridFormatRule3.Name = "Format2"
        FormatConditionRuleValue3.Appearance.ForeColor = System.Drawing.Color.Crimson
        FormatConditionRuleValue3.Appearance.Options.UseForeColor = True
        FormatConditionRuleValue3.Condition = DevExpress.XtraEditors.FormatCondition.Less
        FormatConditionRuleValue3.Value1 = "0"
        GridFormatRule3.Rule = FormatConditionRuleValue3
        Me.GridViewStock.FormatRules.Add(GridFormatRule1)
        Me.GridViewStock.FormatRules.Add(GridFormatRule2)
        Me.GridViewStock.FormatRules.Add(GridFormatRule3)
        Me.GridViewStock.GridControl = Me.GridStock
        Me.GridViewStock.Name = "GridViewStock"
        Me.GridViewStock.OptionsBehavior.Editable = False
        Me.GridViewStock.OptionsCustomization.AllowGroup = False
        Me.GridViewStock.OptionsSelection.EnableAppearanceFocusedRow = False
        Me.GridViewStock.OptionsView.ShowFooter = True
        Me.GridViewStock.OptionsView.ShowGroupPanel = False
        Me.GridViewStock.SortInfo.AddRange(New DevExpress.XtraGrid.Columns.GridColumnSortInfo() {New DevExpress.XtraGrid.Columns.GridColumnSortInfo(Me.GvColStockName, DevExpress.Data.ColumnSortOrder.Ascending)})
        '
        'GvColStockName
        '
        Me.GvColStockName.Caption = "GvColStockName"
        Me.GvColStockName.FieldName = "StockName"
        Me.GvColStockName.MinWidth = 23
        Me.GvColStockName.Name = "GvColStockName"
        Me.GvColStockName.Visible = True
        Me.GvColStockName.VisibleIndex = 0
        Me.GvColStockName.Width = 78
        '
        'GvColStockCode
        '
        Me.GvColStockCode.Caption = "GvColStockCode"
        Me.GvColStockCode.FieldName = "qStockCode"
        Me.GvColStockCode.MinWidth = 23
        Me.GvColStockCode.Name = "GvColStockCode"
        Me.GvColStockCode.Visible = True
        Me.GvColStockCode.VisibleIndex = 1
        Me.GvColStockCode.Width = 87
        '
        'GvColSector
        '
        Me.GvColSector.Caption = "GvColSector"
        Me.GvColSector.FieldName = "SectorName"
        Me.GvColSector.MinWidth = 23
        Me.GvColSector.Name = "GvColSector"
        Me.GvColSector.Visible = True
        Me.GvColSector.VisibleIndex = 2
        Me.GvColSector.Width = 78
        '
        'GvColUnits
        '
        Me.GvColUnits.AppearanceHeader.Options.UseTextOptions = True
        Me.GvColUnits.AppearanceHeader.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.GvColUnits.Caption = "GvColUnits"
        Me.GvColUnits.DisplayFormat.FormatString = "n"
        Me.GvColUnits.DisplayFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.GvColUnits.FieldName = "UnitFaceValue"
        Me.GvColUnits.MaxWidth = 117
        Me.GvColUnits.MinWidth = 23
        Me.GvColUnits.Name = "GvColUnits"
        Me.GvColUnits.Summary.AddRange(New DevExpress.XtraGrid.GridSummaryItem() {New DevExpress.XtraGrid.GridColumnSummaryItem(DevExpress.Data.SummaryItemType.Sum, "UnitFaceValue", "{0:n}")})
        Me.GvColUnits.Visible = True
        Me.GvColUnits.VisibleIndex = 3
        Me.GvColUnits.Width = 78
        '
        'GvColFreezeUnits
        '
        Me.GvColFreezeUnits.AppearanceHeader.Options.UseTextOptions = True
        Me.GvColFreezeUnits.AppearanceHeader.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.GvColFreezeUnits.Caption = "GvColFreezeUnits"
        Me.GvColFreezeUnits.DisplayFormat.FormatString = "n"
        Me.GvColFreezeUnits.DisplayFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.GvColFreezeUnits.FieldName = "FreezeUnit"
        Me.GvColFreezeUnits.MaxWidth = 117
        Me.GvColFreezeUnits.MinWidth = 23
        Me.GvColFreezeUnits.Name = "GvColFreezeUnits"
        Me.GvColFreezeUnits.Summary.AddRange(New DevExpress.XtraGrid.GridSummaryItem() {New DevExpress.XtraGrid.GridColumnSummaryItem(DevExpress.Data.SummaryItemType.Sum, "FreezeUnit", "{0:n}")})
        Me.GvColFreezeUnits.Width = 87
        '
        'GvColProductType
        '
        Me.GvColProductType.Caption = "GvColProductType"
        Me.GvColProductType.FieldName = "qProductType"
        Me.GvColProductType.MinWidth = 23
        Me.GvColProductType.Name = "GvColProductType"
        Me.GvColProductType.Width = 87
        '
        'GvColDerivativeType
        '
        Me.GvColDerivativeType.AppearanceCell.Options.UseTextOptions = True
        Me.GvColDerivativeType.AppearanceCell.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.GvColDerivativeType.AppearanceHeader.Options.UseTextOptions = True
        Me.GvColDerivativeType.AppearanceHeader.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.GvColDerivativeType.Caption = "GvColDerivativeType"
        Me.GvColDerivativeType.FieldName = "qDerType"
        Me.GvColDerivativeType.MinWidth = 23
        Me.GvColDerivativeType.Name = "GvColDerivativeType"
        Me.GvColDerivativeType.Width = 87
        '
        'GvColStockCurrency
        '
        Me.GvColStockCurrency.AppearanceCell.Options.UseTextOptions = True
        Me.GvColStockCurrency.AppearanceCell.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.GvColStockCurrency.AppearanceHeader.Options.UseTextOptions = True
        Me.GvColStockCurrency.AppearanceHeader.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.GvColStockCurrency.Caption = "GvColStockCurrency"
        Me.GvColStockCurrency.FieldName = "StockCurrency"
        Me.GvColStockCurrency.MaxWidth = 58
        Me.GvColStockCurrency.MinWidth = 23
        Me.GvColStockCurrency.Name = "GvColStockCurrency"
        Me.GvColStockCurrency.Visible = True
        Me.GvColStockCurrency.VisibleIndex = 4
        Me.GvColStockCurrency.Width = 50
        '
        'GvColPrice
        '
        Me.GvColPrice.AppearanceHeader.Options.UseTextOptions = True
        Me.GvColPrice.AppearanceHeader.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.GvColPrice.Caption = "GvColPrice"
        Me.GvColPrice.DisplayFormat.FormatString = "#,0.0000"
        Me.GvColPrice.DisplayFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.GvColPrice.FieldName = "Price"
        Me.GvColPrice.MaxWidth = 117
        Me.GvColPrice.MinWidth = 23
        Me.GvColPrice.Name = "GvColPrice"
        Me.GvColPrice.Visible = True
        Me.GvColPrice.VisibleIndex = 5
        Me.GvColPrice.Width = 87
        '
        'GvColAvgCostSC
        '
        Me.GvColAvgCostSC.AppearanceHeader.Options.UseTextOptions = True
        Me.GvColAvgCostSC.AppearanceHeader.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.GvColAvgCostSC.Caption = "GvColAvgCostSC"
        Me.GvColAvgCostSC.DisplayFormat.FormatString = "#,0.0000"
        Me.GvColAvgCostSC.DisplayFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.GvColAvgCostSC.FieldName = "AvgCostSC"
        Me.GvColAvgCostSC.MaxWidth = 117
        Me.GvColAvgCostSC.MinWidth = 23
        Me.GvColAvgCostSC.Name = "GvColAvgCostSC"
        Me.GvColAvgCostSC.Visible = True
        Me.GvColAvgCostSC.VisibleIndex = 6
        Me.GvColAvgCostSC.Width = 76
        '
        'GvColAvgCost
        '
        Me.GvColAvgCost.AppearanceHeader.Options.UseTextOptions = True
        Me.GvColAvgCost.AppearanceHeader.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.GvColAvgCost.Caption = "GvColAvgCost"
        Me.GvColAvgCost.DisplayFormat.FormatString = "#,0.0000"
        Me.GvColAvgCost.DisplayFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.GvColAvgCost.FieldName = "AvgCost"
        Me.GvColAvgCost.MaxWidth = 117
        Me.GvColAvgCost.MinWidth = 23
        Me.GvColAvgCost.Name = "GvColAvgCost"
        Me.GvColAvgCost.Visible = True
        Me.GvColAvgCost.VisibleIndex = 7
        Me.GvColAvgCost.Width = 76
        '
        'GvColCostSC
        '
        Me.GvColCostSC.AppearanceHeader.Options.UseTextOptions = True
        Me.GvColCostSC.AppearanceHeader.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.GvColCostSC.Caption = "GvColCostSC"
        Me.GvColCostSC.DisplayFormat.FormatString = "n"
        Me.GvColCostSC.DisplayFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.GvColCostSC.FieldName = "CostSC"
        Me.GvColCostSC.MaxWidth = 117
        Me.GvColCostSC.MinWidth = 23
        Me.GvColCostSC.Name = "GvColCostSC"
        Me.GvColCostSC.Visible = True
        Me.GvColCostSC.VisibleIndex = 8
        Me.GvColCostSC.Width = 76
        '
        'GvColCost
        '
        Me.GvColCost.AppearanceHeader.Options.UseTextOptions = True
        Me.GvColCost.AppearanceHeader.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.GvColCost.Caption = "GvColCost"
        Me.GvColCost.DisplayFormat.FormatString = "n"
        Me.GvColCost.DisplayFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.GvColCost.FieldName = "CostFC"
        Me.GvColCost.MaxWidth = 117
        Me.GvColCost.MinWidth = 23
        Me.GvColCost.Name = "GvColCost"
        Me.GvColCost.Visible = True
        Me.GvColCost.VisibleIndex = 9
        Me.GvColCost.Width = 76
        '
        'GvColMV
        '
        Me.GvColMV.AppearanceHeader.Options.UseTextOptions = True
        Me.GvColMV.AppearanceHeader.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.GvColMV.Caption = "GvColMV"
        Me.GvColMV.DisplayFormat.FormatString = "n"
        Me.GvColMV.DisplayFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.GvColMV.FieldName = "MarketValueFC"
        Me.GvColMV.MaxWidth = 117
        Me.GvColMV.MinWidth = 23
        Me.GvColMV.Name = "GvColMV"
        Me.GvColMV.Summary.AddRange(New DevExpress.XtraGrid.GridSummaryItem() {New DevExpress.XtraGrid.GridColumnSummaryItem(DevExpress.Data.SummaryItemType.Sum, "MarketValueFC", "{0:n}")})
        Me.GvColMV.Visible = True
        Me.GvColMV.VisibleIndex = 10
        Me.GvColMV.Width = 78
        '
        'GvColRefPrice
        '
        Me.GvColRefPrice.Caption = "GvColRefPrice"
        Me.GvColRefPrice.DisplayFormat.FormatString = "f4"
        Me.GvColRefPrice.DisplayFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.GvColRefPrice.FieldName = "RefPrice"
        Me.GvColRefPrice.MinWidth = 23
        Me.GvColRefPrice.Name = "GvColRefPrice"
        Me.GvColRefPrice.Width = 87
        '
        'GvColMVPercent
        '
        Me.GvColMVPercent.AppearanceHeader.Options.UseTextOptions = True
        Me.GvColMVPercent.AppearanceHeader.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.GvColMVPercent.Caption = "GvColMVPercent"
        Me.GvColMVPercent.DisplayFormat.FormatString = "#,0.00"
        Me.GvColMVPercent.DisplayFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.GvColMVPercent.FieldName = "MVP"
        Me.GvColMVPercent.MaxWidth = 87
        Me.GvColMVPercent.MinWidth = 23
        Me.GvColMVPercent.Name = "GvColMVPercent"
        Me.GvColMVPercent.Visible = True
        Me.GvColMVPercent.VisibleIndex = 11
        Me.GvColMVPercent.Width = 76
        '
        'GvColqAssetClass
        '
        Me.GvColqAssetClass.AppearanceHeader.Options.UseTextOptions = True
        Me.GvColqAssetClass.AppearanceHeader.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.GvColqAssetClass.AppearanceHeader.TextOptions.WordWrap = DevExpress.Utils.WordWrap.Wrap
        Me.GvColqAssetClass.Caption = "GvColqAssetClass"
        Me.GvColqAssetClass.FieldName = "qAssetClass"
        Me.GvColqAssetClass.MinWidth = 23
        Me.GvColqAssetClass.Name = "GvColqAssetClass"
        Me.GvColqAssetClass.Width = 87
        '
        'GvColPurchaseYTM
        '
        Me.GvColPurchaseYTM.AppearanceHeader.Options.UseTextOptions = True
        Me.GvColPurchaseYTM.AppearanceHeader.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.GvColPurchaseYTM.Caption = "GvColPurchaseYTM"
        Me.GvColPurchaseYTM.DisplayFormat.FormatString = "f4"
        Me.GvColPurchaseYTM.DisplayFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.GvColPurchaseYTM.FieldName = "PurchaseYTM"
        Me.GvColPurchaseYTM.MinWidth = 87
        Me.GvColPurchaseYTM.Name = "GvColPurchaseYTM"
        Me.GvColPurchaseYTM.Width = 87
        '
        'GvColValueYTM
        '
        Me.GvColValueYTM.AppearanceHeader.Options.UseTextOptions = True
        Me.GvColValueYTM.AppearanceHeader.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.GvColValueYTM.Caption = "GvColValueYTM"
        Me.GvColValueYTM.DisplayFormat.FormatString = "f4"
        Me.GvColValueYTM.DisplayFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.GvColValueYTM.FieldName = "ValueYTM"
        Me.GvColValueYTM.MinWidth = 23
        Me.GvColValueYTM.Name = "GvColValueYTM"
        Me.GvColValueYTM.Width = 87
        '
        'GvColAccruedInterest
        '
        Me.GvColAccruedInterest.AppearanceHeader.Options.UseTextOptions = True
        Me.GvColAccruedInterest.AppearanceHeader.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.GvColAccruedInterest.Caption = "GvColAccruedInterest"
        Me.GvColAccruedInterest.DisplayFormat.FormatString = "n"
        Me.GvColAccruedInterest.DisplayFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.GvColAccruedInterest.FieldName = "AccruedInterest"
        Me.GvColAccruedInterest.MinWidth = 87
        Me.GvColAccruedInterest.Name = "GvColAccruedInterest"
        Me.GvColAccruedInterest.Width = 87
        '
        'GvColqMasterID
        '
        Me.GvColqMasterID.AppearanceCell.Options.UseTextOptions = True
        Me.GvColqMasterID.AppearanceCell.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.GvColqMasterID.AppearanceHeader.Options.UseTextOptions = True
        Me.GvColqMasterID.AppearanceHeader.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.GvColqMasterID.Caption = "GvColqMasterID"
        Me.GvColqMasterID.FieldName = "qMasterID"
        Me.GvColqMasterID.MinWidth = 87
        Me.GvColqMasterID.Name = "GvColqMasterID"
        Me.GvColqMasterID.Width = 87
        '
        'GvColPurchaseDate
        '
        Me.GvColPurchaseDate.AppearanceCell.Options.UseTextOptions = True
        Me.GvColPurchaseDate.AppearanceCell.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.GvColPurchaseDate.AppearanceHeader.Options.UseTextOptions = True
        Me.GvColPurchaseDate.AppearanceHeader.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.GvColPurchaseDate.Caption = "GvColPurchaseDate"
        Me.GvColPurchaseDate.FieldName = "PurchaseDate"
        Me.GvColPurchaseDate.MinWidth = 23
        Me.GvColPurchaseDate.Name = "GvColPurchaseDate"
        Me.GvColPurchaseDate.Width = 87
        '
        'GvColMaturityDate
        '
        Me.GvColMaturityDate.AppearanceCell.Options.UseTextOptions = True
        Me.GvColMaturityDate.AppearanceCell.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.GvColMaturityDate.AppearanceHeader.Options.UseTextOptions = True
        Me.GvColMaturityDate.AppearanceHeader.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.GvColMaturityDate.Caption = "GvColMaturityDate"
        Me.GvColMaturityDate.FieldName = "MaturityDate"
        Me.GvColMaturityDate.MinWidth = 23
        Me.GvColMaturityDate.Name = "GvColMaturityDate"
        Me.GvColMaturityDate.Width = 87
        '
        'GvColIntSector
        '
        Me.GvColIntSector.Caption = "GvColIntSector"
        Me.GvColIntSector.FieldName = "qIntSector"
        Me.GvColIntSector.MinWidth = 23
        Me.GvColIntSector.Name = "GvColIntSector"
        Me.GvColIntSector.Width = 87
        '
        'GvColWeight
        '
        Me.GvColWeight.AppearanceHeader.Options.UseTextOptions = True
        Me.GvColWeight.AppearanceHeader.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.GvColWeight.Caption = "GvColWeight"
        Me.GvColWeight.DisplayFormat.FormatString = "f4"
        Me.GvColWeight.DisplayFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.GvColWeight.FieldName = "Weight"
        Me.GvColWeight.MaxWidth = 87
        Me.GvColWeight.MinWidth = 23
        Me.GvColWeight.Name = "GvColWeight"
        Me.GvColWeight.Width = 87
        '
        'PnTop
        '
        Me.PnTop.Controls.Add(Me.GrpChart)
        Me.PnTop.Controls.Add(Me.GrpFundGroup)
        Me.PnTop.Dock = System.Windows.Forms.DockStyle.Top
        Me.PnTop.Location = New System.Drawing.Point(2, 2)
        Me.PnTop.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.PnTop.Name = "PnTop"
        Me.PnTop.Size = New System.Drawing.Size(1022, 277)
        Me.PnTop.TabIndex = 2
        '
        'GrpChart
        '
        Me.GrpChart.Controls.Add(Me.ChartPrice)
        Me.GrpChart.Dock = System.Windows.Forms.DockStyle.Fill
        Me.GrpChart.Location = New System.Drawing.Point(585, 2)
        Me.GrpChart.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.GrpChart.Name = "GrpChart"
        Me.GrpChart.Size = New System.Drawing.Size(435, 273)
        Me.GrpChart.TabIndex = 0
        Me.GrpChart.Text = "GrpChart"
        '
        'ChartPrice
        '
        XyDiagram1.AxisX.VisibleInPanesSerializable = "-1"
        XyDiagram1.AxisX.WholeRange.SideMarginsValue = 0.0R
        XyDiagram1.AxisY.AutoScaleBreaks.Enabled = True
        XyDiagram1.AxisY.AutoScaleBreaks.MaxCount = 1
        XyDiagram1.AxisY.Label.TextPattern = "{V:n}"
        XyDiagram1.AxisY.NumericScaleOptions.AutoGrid = False
        XyDiagram1.AxisY.NumericScaleOptions.GridSpacing = 0.5R
        XyDiagram1.AxisY.ScaleBreakOptions.Style = DevExpress.XtraCharts.ScaleBreakStyle.Straight
        XyDiagram1.AxisY.VisibleInPanesSerializable = "-1"
        XyDiagram1.PaneDistance = 2
        Me.ChartPrice.Diagram = XyDiagram1
        Me.ChartPrice.Dock = System.Windows.Forms.DockStyle.Fill
        Me.ChartPrice.Legend.Border.Visibility = DevExpress.Utils.DefaultBoolean.[True]
        Me.ChartPrice.Legend.MarkerMode = DevExpress.XtraCharts.LegendMarkerMode.CheckBox
        Me.ChartPrice.Legend.Name = "Default Legend"
        Me.ChartPrice.Legend.TextVisible = False
        Me.ChartPrice.Legend.Visibility = DevExpress.Utils.DefaultBoolean.[False]
        Me.ChartPrice.Location = New System.Drawing.Point(2, 28)
        Me.ChartPrice.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.ChartPrice.Name = "ChartPrice"
        PointSeriesLabel1.Border.Visibility = DevExpress.Utils.DefaultBoolean.[True]
        PointSeriesLabel1.LineVisibility = DevExpress.Utils.DefaultBoolean.[True]
        PointSeriesLabel1.TextAlignment = System.Drawing.StringAlignment.Near
        PointSeriesLabel1.TextPattern = "{V:n}"
        SplineAreaSeriesView1.ColorEach = True
        Series1.ArgumentDataMember = "ValueDate"
        Series1.Label = PointSeriesLabel1
        Series1.LabelsVisibility = DevExpress.Utils.DefaultBoolean.[True]
        Series1.Name = "MarketValue"
        Series1.ValueDataMembersSerializable = "ProductMarketValue"
        Series1.View = SplineAreaSeriesView1
        Me.ChartPrice.SeriesSerializable = New DevExpress.XtraCharts.Series() {Series1}
        Me.ChartPrice.SeriesTemplate.ArgumentDataMember = "ValueDate"
        Me.ChartPrice.SeriesTemplate.ValueDataMembersSerializable = "ProductMarketValue"
        Me.ChartPrice.SeriesTemplate.View = SplineAreaSeriesView2
        Me.ChartPrice.Size = New System.Drawing.Size(431, 243)
        Me.ChartPrice.TabIndex = 23
        '
        'GrpFundGroup
        '
        Me.GrpFundGroup.Controls.Add(Me.LblFundGrpValue)
        Me.GrpFundGroup.Controls.Add(Me.LblFundGrp)
        Me.GrpFundGroup.Controls.Add(Me.BtnExcel)
        Me.GrpFundGroup.Controls.Add(Me.LblPortFolioValue)
        Me.GrpFundGroup.Controls.Add(Me.LblIndexBenchmark)
        Me.GrpFundGroup.Controls.Add(Me.LblPortFolioValueLabel)
        Me.GrpFundGroup.Controls.Add(Me.LblMV)
        Me.GrpFundGroup.Controls.Add(Me.LblFundGrpCode)
        Me.GrpFundGroup.Controls.Add(Me.LblTotalMVLabel)
        Me.GrpFundGroup.Controls.Add(Me.CmbIndexBenchmark)
        Me.GrpFundGroup.Controls.Add(Me.CmbFundGrpCode)
        Me.GrpFundGroup.Dock = System.Windows.Forms.DockStyle.Left
        Me.GrpFundGroup.Location = New System.Drawing.Point(2, 2)
        Me.GrpFundGroup.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.GrpFundGroup.Name = "GrpFundGroup"
        Me.GrpFundGroup.Size = New System.Drawing.Size(583, 273)
        Me.GrpFundGroup.TabIndex = 0
        Me.GrpFundGroup.Text = "GrpFundGroup"
        '
        'LblFundGrpValue
        '
        Me.LblFundGrpValue.Location = New System.Drawing.Point(164, 80)
        Me.LblFundGrpValue.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.LblFundGrpValue.Name = "LblFundGrpValue"
        Me.LblFundGrpValue.Size = New System.Drawing.Size(5, 16)
        Me.LblFundGrpValue.TabIndex = 20
        Me.LblFundGrpValue.Text = "-"
        '
        'LblFundGrp
        '
        Me.LblFundGrp.Location = New System.Drawing.Point(34, 80)
        Me.LblFundGrp.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.LblFundGrp.Name = "LblFundGrp"
        Me.LblFundGrp.Size = New System.Drawing.Size(64, 16)
        Me.LblFundGrp.TabIndex = 19
        Me.LblFundGrp.Text = "LblFundGrp"
        '
        'BtnExcel
        '
        Me.BtnExcel.ImageOptions.Image = CType(resources.GetObject("BtnExcel.ImageOptions.Image"), System.Drawing.Image)
        Me.BtnExcel.ImageOptions.Location = DevExpress.XtraEditors.ImageLocation.MiddleCenter
        Me.BtnExcel.Location = New System.Drawing.Point(428, 149)
        Me.BtnExcel.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.BtnExcel.Name = "BtnExcel"
        Me.BtnExcel.Size = New System.Drawing.Size(117, 69)
        Me.BtnExcel.TabIndex = 2
        Me.BtnExcel.Text = "BtnExcel"
        '
        'LblPortFolioValue
        '
        Me.LblPortFolioValue.Appearance.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LblPortFolioValue.Appearance.ForeColor = System.Drawing.Color.Blue
        Me.LblPortFolioValue.Appearance.Options.UseFont = True
        Me.LblPortFolioValue.Appearance.Options.UseForeColor = True
        Me.LblPortFolioValue.Appearance.Options.UseTextOptions = True
        Me.LblPortFolioValue.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.LblPortFolioValue.AutoSizeMode = DevExpress.XtraEditors.LabelAutoSizeMode.None
        Me.LblPortFolioValue.Location = New System.Drawing.Point(204, 164)
        Me.LblPortFolioValue.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.LblPortFolioValue.Name = "LblPortFolioValue"
        Me.LblPortFolioValue.Size = New System.Drawing.Size(170, 17)
        Me.LblPortFolioValue.TabIndex = 15
        Me.LblPortFolioValue.Text = "0"
        '
        'LblIndexBenchmark
        '
        Me.LblIndexBenchmark.Location = New System.Drawing.Point(34, 113)
        Me.LblIndexBenchmark.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.LblIndexBenchmark.Name = "LblIndexBenchmark"
        Me.LblIndexBenchmark.Size = New System.Drawing.Size(111, 16)
        Me.LblIndexBenchmark.TabIndex = 18
        Me.LblIndexBenchmark.Text = "LblIndexBenchmark"
        Me.LblIndexBenchmark.Visible = False
        '
        'LblPortFolioValueLabel
        '
        Me.LblPortFolioValueLabel.Appearance.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LblPortFolioValueLabel.Appearance.Options.UseFont = True
        Me.LblPortFolioValueLabel.Location = New System.Drawing.Point(34, 165)
        Me.LblPortFolioValueLabel.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.LblPortFolioValueLabel.Name = "LblPortFolioValueLabel"
        Me.LblPortFolioValueLabel.Size = New System.Drawing.Size(175, 18)
        Me.LblPortFolioValueLabel.TabIndex = 14
        Me.LblPortFolioValueLabel.Text = "LblPortFolioValueLabel"
        '
        'LblMV
        '
        Me.LblMV.Appearance.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LblMV.Appearance.ForeColor = System.Drawing.Color.Blue
        Me.LblMV.Appearance.Options.UseFont = True
        Me.LblMV.Appearance.Options.UseForeColor = True
        Me.LblMV.Appearance.Options.UseTextOptions = True
        Me.LblMV.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.LblMV.AutoSizeMode = DevExpress.XtraEditors.LabelAutoSizeMode.None
        Me.LblMV.Location = New System.Drawing.Point(204, 194)
        Me.LblMV.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.LblMV.Name = "LblMV"
        Me.LblMV.Size = New System.Drawing.Size(170, 17)
        Me.LblMV.TabIndex = 13
        Me.LblMV.Text = "0"
        '
        'LblFundGrpCode
        '
        Me.LblFundGrpCode.Location = New System.Drawing.Point(34, 53)
        Me.LblFundGrpCode.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.LblFundGrpCode.Name = "LblFundGrpCode"
        Me.LblFundGrpCode.Size = New System.Drawing.Size(93, 16)
        Me.LblFundGrpCode.TabIndex = 7
        Me.LblFundGrpCode.Text = "LblFundGrpCode"
        '
        'LblTotalMVLabel
        '
        Me.LblTotalMVLabel.Appearance.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LblTotalMVLabel.Appearance.Options.UseFont = True
        Me.LblTotalMVLabel.Location = New System.Drawing.Point(34, 196)
        Me.LblTotalMVLabel.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.LblTotalMVLabel.Name = "LblTotalMVLabel"
        Me.LblTotalMVLabel.Size = New System.Drawing.Size(125, 18)
        Me.LblTotalMVLabel.TabIndex = 12
        Me.LblTotalMVLabel.Text = "LblTotalMVLabel"
        '
        'CmbIndexBenchmark
        '
        Me.CmbIndexBenchmark.Location = New System.Drawing.Point(164, 110)
        Me.CmbIndexBenchmark.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.CmbIndexBenchmark.Name = "CmbIndexBenchmark"
        Me.CmbIndexBenchmark.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo), New DevExpress.XtraEditors.Controls.EditorButton()})
        Me.CmbIndexBenchmark.Properties.DropDownRows = 8
        Me.CmbIndexBenchmark.Properties.ExportMode = DevExpress.XtraEditors.Repository.ExportMode.DisplayText
        Me.CmbIndexBenchmark.Properties.HotTrackItems = False
        Me.CmbIndexBenchmark.Properties.NullText = ""
        Me.CmbIndexBenchmark.Properties.PopupWidth = 408
        Me.CmbIndexBenchmark.Properties.SearchMode = DevExpress.XtraEditors.Controls.SearchMode.AutoComplete
        Me.CmbIndexBenchmark.Properties.ShowDropDown = DevExpress.XtraEditors.Controls.ShowDropDown.SingleClick
        Me.CmbIndexBenchmark.Properties.TextEditStyle = DevExpress.XtraEditors.Controls.TextEditStyles.Standard
        Me.CmbIndexBenchmark.Size = New System.Drawing.Size(175, 22)
        Me.CmbIndexBenchmark.TabIndex = 1
        Me.CmbIndexBenchmark.Visible = False
        '
        'CmbFundGrpCode
        '
        Me.CmbFundGrpCode.Location = New System.Drawing.Point(164, 48)
        Me.CmbFundGrpCode.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.CmbFundGrpCode.Name = "CmbFundGrpCode"
        Me.CmbFundGrpCode.Properties.Appearance.BackColor = System.Drawing.Color.LightGoldenrodYellow
        Me.CmbFundGrpCode.Properties.Appearance.Options.UseBackColor = True
        Me.CmbFundGrpCode.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo), New DevExpress.XtraEditors.Controls.EditorButton()})
        Me.CmbFundGrpCode.Properties.DropDownRows = 8
        Me.CmbFundGrpCode.Properties.ExportMode = DevExpress.XtraEditors.Repository.ExportMode.DisplayText
        Me.CmbFundGrpCode.Properties.HotTrackItems = False
        Me.CmbFundGrpCode.Properties.NullText = ""
        Me.CmbFundGrpCode.Properties.PopupWidth = 408
        Me.CmbFundGrpCode.Properties.SearchMode = DevExpress.XtraEditors.Controls.SearchMode.AutoComplete
        Me.CmbFundGrpCode.Properties.ShowDropDown = DevExpress.XtraEditors.Controls.ShowDropDown.SingleClick
        Me.CmbFundGrpCode.Properties.TextEditStyle = DevExpress.XtraEditors.Controls.TextEditStyles.Standard
        Me.CmbFundGrpCode.Size = New System.Drawing.Size(175, 22)
        Me.CmbFundGrpCode.TabIndex = 0
        '
        'NavBarRight
        '
        Me.NavBarRight.ActiveGroup = Me.NavBarGroupMain
        Me.NavBarRight.Controls.Add(Me.NavBarGroupContainerMain)
        Me.NavBarRight.Dock = System.Windows.Forms.DockStyle.Right
        Me.NavBarRight.Groups.AddRange(New DevExpress.XtraNavBar.NavBarGroup() {Me.NavBarGroupMain})
        Me.NavBarRight.Location = New System.Drawing.Point(1026, 0)
        Me.NavBarRight.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.NavBarRight.Name = "NavBarRight"
        Me.NavBarRight.NavigationPaneMaxVisibleGroups = 0
        Me.NavBarRight.OptionsNavPane.ExpandedWidth = 467
        Me.NavBarRight.OptionsNavPane.ShowOverflowPanel = False
        Me.NavBarRight.PaintStyleKind = DevExpress.XtraNavBar.NavBarViewKind.NavigationPane
        Me.NavBarRight.ShowIcons = DevExpress.Utils.DefaultBoolean.[True]
        Me.NavBarRight.Size = New System.Drawing.Size(467, 738)
        Me.NavBarRight.TabIndex = 3
        '
        'NavBarGroupMain
        '
        Me.NavBarGroupMain.Caption = "Grouping"
        Me.NavBarGroupMain.ControlContainer = Me.NavBarGroupContainerMain
        Me.NavBarGroupMain.Expanded = True
        Me.NavBarGroupMain.GroupClientHeight = 687
        Me.NavBarGroupMain.GroupStyle = DevExpress.XtraNavBar.NavBarGroupStyle.ControlContainer
        Me.NavBarGroupMain.Name = "NavBarGroupMain"
        Me.NavBarGroupMain.ShowIcons = DevExpress.Utils.DefaultBoolean.[False]
        '
        'NavBarGroupContainerMain
        '
        Me.NavBarGroupContainerMain.Appearance.BackColor = System.Drawing.SystemColors.Control
        Me.NavBarGroupContainerMain.Appearance.Options.UseBackColor = True
        Me.NavBarGroupContainerMain.Controls.Add(Me.TabPaneOther)
        Me.NavBarGroupContainerMain.Controls.Add(Me.GrpAssetClass)
        Me.NavBarGroupContainerMain.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.NavBarGroupContainerMain.Name = "NavBarGroupContainerMain"
        Me.NavBarGroupContainerMain.Size = New System.Drawing.Size(467, 686)
        Me.NavBarGroupContainerMain.TabIndex = 0
        '
        'UcRPFundView
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(7.0!, 16.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.Controls.Add(Me.PnMain)
        Me.Controls.Add(Me.NavBarRight)
        Me.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.Name = "UcRPFundView"
        Me.Size = New System.Drawing.Size(1493, 738)
        CType(Me.TabPaneOther, System.ComponentModel.ISupportInitialize).EndInit()
        Me.TabPaneOther.ResumeLayout(False)
        Me.TabPageKLSESector.ResumeLayout(False)
        CType(Me.GridKLSESector, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.GridViewKLSESector, System.ComponentModel.ISupportInitialize).EndInit()
        Me.TabPageIntSector.ResumeLayout(False)
        CType(Me.GridIntSector, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.GridViewIntSector, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.GrpAssetClass, System.ComponentModel.ISupportInitialize).EndInit()
        Me.GrpAssetClass.ResumeLayout(False)
        CType(Me.GridAssetClass, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.GridViewAssetClass, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PnMain, System.ComponentModel.ISupportInitialize).EndInit()
        Me.PnMain.ResumeLayout(False)
        CType(Me.GrpHoldings, System.ComponentModel.ISupportInitialize).EndInit()
        Me.GrpHoldings.ResumeLayout(False)
        CType(Me.GridStock, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.GridViewStock, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PnTop, System.ComponentModel.ISupportInitialize).EndInit()
        Me.PnTop.ResumeLayout(False)
        CType(Me.GrpChart, System.ComponentModel.ISupportInitialize).EndInit()
        Me.GrpChart.ResumeLayout(False)
        CType(XyDiagram1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(PointSeriesLabel1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(SplineAreaSeriesView1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Series1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(SplineAreaSeriesView2, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.ChartPrice, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.GrpFundGroup, System.ComponentModel.ISupportInitialize).EndInit()
        Me.GrpFundGroup.ResumeLayout(False)
        Me.GrpFundGroup.PerformLayout()
        CType(Me.CmbIndexBenchmark.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.CmbFundGrpCode.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.NavBarRight, System.ComponentModel.ISupportInitialize).EndInit()
        Me.NavBarRight.ResumeLayout(False)
        Me.NavBarGroupContainerMain.ResumeLayout(False)
        Me.ResumeLayout(False)

    End Sub

End Class
