<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class UCRCCashFlowManagement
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
        Me.components = New System.ComponentModel.Container()
        Dim ConditionValidationRule1 As DevExpress.XtraEditors.DXErrorProvider.ConditionValidationRule = New DevExpress.XtraEditors.DXErrorProvider.ConditionValidationRule()
        Dim EditorButtonImageOptions1 As DevExpress.XtraEditors.Controls.EditorButtonImageOptions = New DevExpress.XtraEditors.Controls.EditorButtonImageOptions()
        Dim SerializableAppearanceObject1 As DevExpress.Utils.SerializableAppearanceObject = New DevExpress.Utils.SerializableAppearanceObject()
        Dim SerializableAppearanceObject2 As DevExpress.Utils.SerializableAppearanceObject = New DevExpress.Utils.SerializableAppearanceObject()
        Dim SerializableAppearanceObject3 As DevExpress.Utils.SerializableAppearanceObject = New DevExpress.Utils.SerializableAppearanceObject()
        Dim SerializableAppearanceObject4 As DevExpress.Utils.SerializableAppearanceObject = New DevExpress.Utils.SerializableAppearanceObject()
        Dim EditorButtonImageOptions2 As DevExpress.XtraEditors.Controls.EditorButtonImageOptions = New DevExpress.XtraEditors.Controls.EditorButtonImageOptions()
        Dim SerializableAppearanceObject5 As DevExpress.Utils.SerializableAppearanceObject = New DevExpress.Utils.SerializableAppearanceObject()
        Dim SerializableAppearanceObject6 As DevExpress.Utils.SerializableAppearanceObject = New DevExpress.Utils.SerializableAppearanceObject()
        Dim SerializableAppearanceObject7 As DevExpress.Utils.SerializableAppearanceObject = New DevExpress.Utils.SerializableAppearanceObject()
        Dim SerializableAppearanceObject8 As DevExpress.Utils.SerializableAppearanceObject = New DevExpress.Utils.SerializableAppearanceObject()
        Me.PanelDeal = New DevExpress.XtraEditors.PanelControl()
        Me.PanelControl2 = New DevExpress.XtraEditors.PanelControl()
        Me.grdTrn = New DevExpress.XtraGrid.GridControl()
        Me.grdCashFlowTrn = New DevExpress.XtraGrid.Views.Grid.GridView()
        Me.gcSelect = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.gcSettlementLegFlag = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.gcqFundCode = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.gcqTrnCode = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.gcStockCurrency = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.gcAmountSC = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.gcType = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.gcqCshID = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.gcTransactionID = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.cmbSettlementLeg = New DevExpress.XtraEditors.Repository.RepositoryItemComboBox()
        Me.pTran = New DevExpress.XtraEditors.PanelControl()
        Me.GcFilterCriteria = New DevExpress.XtraEditors.GroupControl()
        Me.cmbCycle = New DevExpress.XtraEditors.ComboBoxEdit()
        Me.lblCycle = New DevExpress.XtraEditors.LabelControl()
        Me.cmbCurrency = New FendarenControls.FendarenLookUpEdit()
        Me.cmbFundCode = New FendarenControls.FendarenLookUpEdit()
        Me.lblFund = New DevExpress.XtraEditors.LabelControl()
        Me.lblCurrency = New DevExpress.XtraEditors.LabelControl()
        Me.PanelControl3 = New DevExpress.XtraEditors.PanelControl()
        Me.btnExport = New DevExpress.XtraEditors.SimpleButton()
        Me.btnLoadAll = New DevExpress.XtraEditors.SimpleButton()
        Me.btnSave = New DevExpress.XtraEditors.SimpleButton()
        Me.btnGenerateCashFlow = New DevExpress.XtraEditors.SimpleButton()
        Me.PanelControl1 = New DevExpress.XtraEditors.PanelControl()
        Me.lblLegend = New DevExpress.XtraEditors.LabelControl()
        Me.lblLegendDesc3 = New DevExpress.XtraEditors.LabelControl()
        Me.lblLegendDesc1 = New DevExpress.XtraEditors.LabelControl()
        Me.lblLegendDesc2 = New DevExpress.XtraEditors.LabelControl()
        Me.SaveFile = New System.Windows.Forms.SaveFileDialog()
        Me.dvpRegenCashFlow = New DevExpress.XtraEditors.DXErrorProvider.DXValidationProvider(Me.components)
        CType(Me.PanelDeal, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.PanelDeal.SuspendLayout()
        CType(Me.PanelControl2, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.PanelControl2.SuspendLayout()
        CType(Me.grdTrn, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.grdCashFlowTrn, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.cmbSettlementLeg, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.pTran, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.pTran.SuspendLayout()
        CType(Me.GcFilterCriteria, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.GcFilterCriteria.SuspendLayout()
        CType(Me.cmbCycle.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.cmbCurrency.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.cmbFundCode.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PanelControl3, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.PanelControl3.SuspendLayout()
        CType(Me.PanelControl1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.PanelControl1.SuspendLayout()
        CType(Me.dvpRegenCashFlow, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'PanelDeal
        '
        Me.PanelDeal.Controls.Add(Me.PanelControl2)
        Me.PanelDeal.Controls.Add(Me.pTran)
        Me.PanelDeal.Dock = System.Windows.Forms.DockStyle.Fill
        Me.PanelDeal.Location = New System.Drawing.Point(0, 0)
        Me.PanelDeal.Name = "PanelDeal"
        Me.PanelDeal.Size = New System.Drawing.Size(1000, 600)
        Me.PanelDeal.TabIndex = 2
        '
        'PanelControl2
        '
        Me.PanelControl2.Controls.Add(Me.grdTrn)
        Me.PanelControl2.Dock = System.Windows.Forms.DockStyle.Fill
        Me.PanelControl2.Location = New System.Drawing.Point(2, 118)
        Me.PanelControl2.Name = "PanelControl2"
        Me.PanelControl2.Size = New System.Drawing.Size(996, 480)
        Me.PanelControl2.TabIndex = 3
        '
        'grdTrn
        '
        Me.grdTrn.Dock = System.Windows.Forms.DockStyle.Fill
        Me.grdTrn.Location = New System.Drawing.Point(2, 2)
        Me.grdTrn.MainView = Me.grdCashFlowTrn
        Me.grdTrn.Name = "grdTrn"
        Me.grdTrn.RepositoryItems.AddRange(New DevExpress.XtraEditors.Repository.RepositoryItem() {Me.cmbSettlementLeg})
        Me.grdTrn.Size = New System.Drawing.Size(992, 476)
        Me.grdTrn.TabIndex = 7
        Me.grdTrn.ViewCollection.AddRange(New DevExpress.XtraGrid.Views.Base.BaseView() {Me.grdCashFlowTrn})
        '
        'grdCashFlowTrn
        '
        Me.grdCashFlowTrn.Columns.AddRange(New DevExpress.XtraGrid.Columns.GridColumn() {Me.gcSelect, Me.gcSettlementLegFlag, Me.gcqFundCode, Me.gcqTrnCode, Me.gcStockCurrency, Me.gcAmountSC, Me.gcType, Me.gcqCshID, Me.gcTransactionID})
        Me.grdCashFlowTrn.CustomizationFormBounds = New System.Drawing.Rectangle(808, 408, 216, 178)
        Me.grdCashFlowTrn.GridControl = Me.grdTrn
        Me.grdCashFlowTrn.Name = "grdCashFlowTrn"
        Me.grdCashFlowTrn.OptionsView.ShowGroupPanel = False
        '
        'gcSelect
        '
        Me.gcSelect.AppearanceHeader.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold)
        Me.gcSelect.AppearanceHeader.Options.UseFont = True
        Me.gcSelect.Caption = "Select"
        Me.gcSelect.FieldName = "Selection"
        Me.gcSelect.Name = "gcSelect"
        Me.gcSelect.OptionsFilter.ImmediateUpdateAutoFilter = False
        Me.gcSelect.Visible = True
        Me.gcSelect.VisibleIndex = 0
        '
        'gcSettlementLegFlag
        '
        Me.gcSettlementLegFlag.AppearanceCell.BackColor = System.Drawing.Color.LightGreen
        Me.gcSettlementLegFlag.AppearanceCell.Options.UseBackColor = True
        Me.gcSettlementLegFlag.AppearanceHeader.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.gcSettlementLegFlag.AppearanceHeader.Options.UseFont = True
        Me.gcSettlementLegFlag.Caption = "gcSettlementLegFlag"
        Me.gcSettlementLegFlag.FieldName = "SettlementLegFlag"
        Me.gcSettlementLegFlag.Name = "gcSettlementLegFlag"
        Me.gcSettlementLegFlag.OptionsFilter.AllowAutoFilter = False
        Me.gcSettlementLegFlag.OptionsFilter.ImmediateUpdateAutoFilter = False
        Me.gcSettlementLegFlag.ToolTip = "0 = Today Inflow, -1 = Today OutFlow, 1 = Future Settlement"
        Me.gcSettlementLegFlag.Visible = True
        Me.gcSettlementLegFlag.VisibleIndex = 2
        Me.gcSettlementLegFlag.Width = 102
        '
        'gcqFundCode
        '
        Me.gcqFundCode.AppearanceHeader.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.gcqFundCode.AppearanceHeader.Options.UseFont = True
        Me.gcqFundCode.Caption = "gcqFundCode"
        Me.gcqFundCode.FieldName = "qFundCode"
        Me.gcqFundCode.Name = "gcqFundCode"
        Me.gcqFundCode.OptionsColumn.AllowEdit = False
        Me.gcqFundCode.ToolTip = "Fund Code"
        Me.gcqFundCode.Visible = True
        Me.gcqFundCode.VisibleIndex = 1
        Me.gcqFundCode.Width = 108
        '
        'gcqTrnCode
        '
        Me.gcqTrnCode.AppearanceHeader.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.gcqTrnCode.AppearanceHeader.Options.UseFont = True
        Me.gcqTrnCode.Caption = "gcqTrnCode"
        Me.gcqTrnCode.FieldName = "qTrnCode"
        Me.gcqTrnCode.Name = "gcqTrnCode"
        Me.gcqTrnCode.OptionsColumn.AllowEdit = False
        Me.gcqTrnCode.ToolTip = "Transaction Code"
        Me.gcqTrnCode.Visible = True
        Me.gcqTrnCode.VisibleIndex = 6
        Me.gcqTrnCode.Width = 99
        '
        'gcStockCurrency
        '
        Me.gcStockCurrency.AppearanceHeader.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.gcStockCurrency.AppearanceHeader.Options.UseFont = True
        Me.gcStockCurrency.Caption = "gcStockCurrency"
        Me.gcStockCurrency.FieldName = "StockCurrency"
        Me.gcStockCurrency.Name = "gcStockCurrency"
        Me.gcStockCurrency.OptionsColumn.AllowEdit = False
        Me.gcStockCurrency.ToolTip = "Stock Currency"
        Me.gcStockCurrency.Visible = True
        Me.gcStockCurrency.VisibleIndex = 4
        Me.gcStockCurrency.Width = 141
        '
        'gcAmountSC
        '
        Me.gcAmountSC.AppearanceHeader.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.gcAmountSC.AppearanceHeader.Options.UseFont = True
        Me.gcAmountSC.Caption = "gcAmountSC"
        Me.gcAmountSC.DisplayFormat.FormatString = "#,##0.00;(#,##0.00);-"
        Me.gcAmountSC.DisplayFormat.FormatType = DevExpress.Utils.FormatType.Custom
        Me.gcAmountSC.FieldName = "AmountSC"
        Me.gcAmountSC.Name = "gcAmountSC"
        Me.gcAmountSC.OptionsColumn.AllowEdit = False
        Me.gcAmountSC.ToolTip = "Amount in Stock Currency"
        Me.gcAmountSC.Visible = True
        Me.gcAmountSC.VisibleIndex = 3
        Me.gcAmountSC.Width = 122
        '
        'gcType
        '
        Me.gcType.AppearanceHeader.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.gcType.AppearanceHeader.Options.UseFont = True
        Me.gcType.Caption = "gcType"
        Me.gcType.FieldName = "Type"
        Me.gcType.Name = "gcType"
        Me.gcType.OptionsColumn.AllowEdit = False
        Me.gcType.ToolTip = "Type"
        Me.gcType.Visible = True
        Me.gcType.VisibleIndex = 5
        Me.gcType.Width = 138
        '
        'gcqCshID
        '
        Me.gcqCshID.AppearanceHeader.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.gcqCshID.AppearanceHeader.Options.UseFont = True
        Me.gcqCshID.Caption = "gcqCshID"
        Me.gcqCshID.FieldName = "qCshID"
        Me.gcqCshID.Name = "gcqCshID"
        Me.gcqCshID.Visible = True
        Me.gcqCshID.VisibleIndex = 8
        Me.gcqCshID.Width = 183
        '
        'gcTransactionID
        '
        Me.gcTransactionID.AppearanceHeader.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.gcTransactionID.AppearanceHeader.Options.UseFont = True
        Me.gcTransactionID.Caption = "gcTransactionID"
        Me.gcTransactionID.FieldName = "qTranID"
        Me.gcTransactionID.Name = "gcTransactionID"
        Me.gcTransactionID.OptionsColumn.AllowEdit = False
        Me.gcTransactionID.ToolTip = "Transaction ID"
        Me.gcTransactionID.Visible = True
        Me.gcTransactionID.VisibleIndex = 7
        Me.gcTransactionID.Width = 139
        '
        'cmbSettlementLeg
        '
        Me.cmbSettlementLeg.AutoHeight = False
        Me.cmbSettlementLeg.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.cmbSettlementLeg.Name = "cmbSettlementLeg"
        '
        'pTran
        '
        Me.pTran.Controls.Add(Me.GcFilterCriteria)
        Me.pTran.Controls.Add(Me.PanelControl3)
        Me.pTran.Controls.Add(Me.PanelControl1)
        Me.pTran.Dock = System.Windows.Forms.DockStyle.Top
        Me.pTran.Location = New System.Drawing.Point(2, 2)
        Me.pTran.Name = "pTran"
        Me.pTran.Size = New System.Drawing.Size(996, 116)
        Me.pTran.TabIndex = 2
        '
        'GcFilterCriteria
        '
        Me.GcFilterCriteria.Controls.Add(Me.cmbCycle)
        Me.GcFilterCriteria.Controls.Add(Me.lblCycle)
        Me.GcFilterCriteria.Controls.Add(Me.cmbCurrency)
        Me.GcFilterCriteria.Controls.Add(Me.cmbFundCode)
        Me.GcFilterCriteria.Controls.Add(Me.lblFund)
        Me.GcFilterCriteria.Controls.Add(Me.lblCurrency)
        Me.GcFilterCriteria.Dock = System.Windows.Forms.DockStyle.Left
        Me.GcFilterCriteria.Location = New System.Drawing.Point(2, 2)
        Me.GcFilterCriteria.Name = "GcFilterCriteria"
        Me.GcFilterCriteria.Size = New System.Drawing.Size(273, 112)
        Me.GcFilterCriteria.TabIndex = 17
        Me.GcFilterCriteria.Text = "GcFilterCriteria"
        '
        'cmbCycle
        '
        Me.cmbCycle.Location = New System.Drawing.Point(83, 80)
        Me.cmbCycle.Name = "cmbCycle"
        Me.cmbCycle.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.cmbCycle.Properties.Items.AddRange(New Object() {"Cycle 1", "Cycle 2"})
        Me.cmbCycle.Size = New System.Drawing.Size(100, 20)
        Me.cmbCycle.TabIndex = 2
        ConditionValidationRule1.ConditionOperator = DevExpress.XtraEditors.DXErrorProvider.ConditionOperator.IsNotBlank
        ConditionValidationRule1.ErrorText = "This value is not valid"
        Me.dvpRegenCashFlow.SetValidationRule(Me.cmbCycle, ConditionValidationRule1)
        '
        'lblCycle
        '
        Me.lblCycle.Location = New System.Drawing.Point(15, 83)
        Me.lblCycle.Name = "lblCycle"
        Me.lblCycle.Size = New System.Drawing.Size(36, 13)
        Me.lblCycle.TabIndex = 38
        Me.lblCycle.Text = "lblCycle"
        '
        'cmbCurrency
        '
        Me.cmbCurrency.Location = New System.Drawing.Point(83, 54)
        Me.cmbCurrency.Name = "cmbCurrency"
        Me.cmbCurrency.Properties.Appearance.BackColor = System.Drawing.Color.LightGoldenrodYellow
        Me.cmbCurrency.Properties.Appearance.Options.UseBackColor = True
        EditorButtonImageOptions1.EnableTransparency = False
        Me.cmbCurrency.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo), New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Glyph, "...", -1, True, True, False, EditorButtonImageOptions1, New DevExpress.Utils.KeyShortcut(System.Windows.Forms.Keys.None), SerializableAppearanceObject1, SerializableAppearanceObject2, SerializableAppearanceObject3, SerializableAppearanceObject4, "", Nothing, Nothing, DevExpress.Utils.ToolTipAnchor.Default)})
        Me.cmbCurrency.Properties.Columns.AddRange(New DevExpress.XtraEditors.Controls.LookUpColumnInfo() {New DevExpress.XtraEditors.Controls.LookUpColumnInfo("Name1", "...")})
        Me.cmbCurrency.Properties.DropDownRows = 8
        Me.cmbCurrency.Properties.ExportMode = DevExpress.XtraEditors.Repository.ExportMode.DisplayText
        Me.cmbCurrency.Properties.HotTrackItems = False
        Me.cmbCurrency.Properties.NullText = ""
        Me.cmbCurrency.Properties.SearchMode = DevExpress.XtraEditors.Controls.SearchMode.AutoComplete
        Me.cmbCurrency.Properties.ShowDropDown = DevExpress.XtraEditors.Controls.ShowDropDown.SingleClick
        Me.cmbCurrency.Properties.TextEditStyle = DevExpress.XtraEditors.Controls.TextEditStyles.Standard
        Me.cmbCurrency.Size = New System.Drawing.Size(175, 20)
        Me.cmbCurrency.TabIndex = 1
        '
        'cmbFundCode
        '
        Me.cmbFundCode.Location = New System.Drawing.Point(83, 28)
        Me.cmbFundCode.Name = "cmbFundCode"
        Me.cmbFundCode.Properties.Appearance.BackColor = System.Drawing.Color.LightGoldenrodYellow
        Me.cmbFundCode.Properties.Appearance.Options.UseBackColor = True
        EditorButtonImageOptions2.EnableTransparency = False
        Me.cmbFundCode.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo), New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Glyph, "...", -1, True, True, False, EditorButtonImageOptions2, New DevExpress.Utils.KeyShortcut(System.Windows.Forms.Keys.None), SerializableAppearanceObject5, SerializableAppearanceObject6, SerializableAppearanceObject7, SerializableAppearanceObject8, "", Nothing, Nothing, DevExpress.Utils.ToolTipAnchor.Default)})
        Me.cmbFundCode.Properties.Columns.AddRange(New DevExpress.XtraEditors.Controls.LookUpColumnInfo() {New DevExpress.XtraEditors.Controls.LookUpColumnInfo("Name1", "...")})
        Me.cmbFundCode.Properties.DropDownRows = 8
        Me.cmbFundCode.Properties.ExportMode = DevExpress.XtraEditors.Repository.ExportMode.Value
        Me.cmbFundCode.Properties.HotTrackItems = False
        Me.cmbFundCode.Properties.NullText = ""
        Me.cmbFundCode.Properties.SearchMode = DevExpress.XtraEditors.Controls.SearchMode.AutoComplete
        Me.cmbFundCode.Properties.ShowDropDown = DevExpress.XtraEditors.Controls.ShowDropDown.SingleClick
        Me.cmbFundCode.Properties.TextEditStyle = DevExpress.XtraEditors.Controls.TextEditStyles.Standard
        Me.cmbFundCode.Size = New System.Drawing.Size(175, 20)
        Me.cmbFundCode.TabIndex = 0
        '
        'lblFund
        '
        Me.lblFund.Location = New System.Drawing.Point(15, 31)
        Me.lblFund.Name = "lblFund"
        Me.lblFund.Size = New System.Drawing.Size(34, 13)
        Me.lblFund.TabIndex = 0
        Me.lblFund.Text = "lblFund"
        '
        'lblCurrency
        '
        Me.lblCurrency.Location = New System.Drawing.Point(15, 57)
        Me.lblCurrency.Name = "lblCurrency"
        Me.lblCurrency.Size = New System.Drawing.Size(54, 13)
        Me.lblCurrency.TabIndex = 15
        Me.lblCurrency.Text = "lblCurrency"
        '
        'PanelControl3
        '
        Me.PanelControl3.Appearance.BackColor = System.Drawing.Color.Transparent
        Me.PanelControl3.Appearance.ForeColor = System.Drawing.Color.Black
        Me.PanelControl3.Appearance.Options.UseBackColor = True
        Me.PanelControl3.Appearance.Options.UseForeColor = True
        Me.PanelControl3.BorderStyle = DevExpress.XtraEditors.Controls.BorderStyles.NoBorder
        Me.PanelControl3.Controls.Add(Me.btnExport)
        Me.PanelControl3.Controls.Add(Me.btnLoadAll)
        Me.PanelControl3.Controls.Add(Me.btnSave)
        Me.PanelControl3.Controls.Add(Me.btnGenerateCashFlow)
        Me.PanelControl3.Dock = System.Windows.Forms.DockStyle.Right
        Me.PanelControl3.Location = New System.Drawing.Point(372, 2)
        Me.PanelControl3.Name = "PanelControl3"
        Me.PanelControl3.Size = New System.Drawing.Size(430, 112)
        Me.PanelControl3.TabIndex = 16
        '
        'btnExport
        '
        Me.btnExport.ImageOptions.Image = My.Resources.Resources.Excel
        Me.btnExport.ImageOptions.Location = DevExpress.XtraEditors.ImageLocation.TopCenter
        Me.btnExport.Location = New System.Drawing.Point(325, 52)
        Me.btnExport.Margin = New System.Windows.Forms.Padding(2)
        Me.btnExport.Name = "btnExport"
        Me.btnExport.Size = New System.Drawing.Size(100, 56)
        Me.btnExport.TabIndex = 6
        Me.btnExport.Text = "btnExport"
        '
        'btnLoadAll
        '
        Me.btnLoadAll.ImageOptions.Image = My.Resources.Resources.Search
        Me.btnLoadAll.ImageOptions.Location = DevExpress.XtraEditors.ImageLocation.TopCenter
        Me.btnLoadAll.Location = New System.Drawing.Point(21, 52)
        Me.btnLoadAll.Name = "btnLoadAll"
        Me.btnLoadAll.Size = New System.Drawing.Size(100, 56)
        Me.btnLoadAll.TabIndex = 3
        Me.btnLoadAll.Text = "btnLoadAll"
        '
        'btnSave
        '
        Me.btnSave.AccessibleRole = System.Windows.Forms.AccessibleRole.None
        Me.btnSave.ImageOptions.Image = My.Resources.Resources.Save
        Me.btnSave.ImageOptions.Location = DevExpress.XtraEditors.ImageLocation.TopCenter
        Me.btnSave.Location = New System.Drawing.Point(122, 52)
        Me.btnSave.Name = "btnSave"
        Me.btnSave.Size = New System.Drawing.Size(100, 56)
        Me.btnSave.TabIndex = 4
        Me.btnSave.Text = "btnSave"
        Me.btnSave.ToolTipIconType = DevExpress.Utils.ToolTipIconType.SuperTip
        '
        'btnGenerateCashFlow
        '
        Me.btnGenerateCashFlow.ImageOptions.Image = My.Resources.Resources.Generate
        Me.btnGenerateCashFlow.ImageOptions.Location = DevExpress.XtraEditors.ImageLocation.TopCenter
        Me.btnGenerateCashFlow.Location = New System.Drawing.Point(223, 52)
        Me.btnGenerateCashFlow.Name = "btnGenerateCashFlow"
        Me.btnGenerateCashFlow.Size = New System.Drawing.Size(100, 56)
        Me.btnGenerateCashFlow.TabIndex = 5
        Me.btnGenerateCashFlow.Text = "btnGenerateCashFlow"
        '
        'PanelControl1
        '
        Me.PanelControl1.Appearance.BackColor = System.Drawing.Color.White
        Me.PanelControl1.Appearance.ForeColor = System.Drawing.Color.Black
        Me.PanelControl1.Appearance.Options.UseBackColor = True
        Me.PanelControl1.Appearance.Options.UseForeColor = True
        Me.PanelControl1.Controls.Add(Me.lblLegend)
        Me.PanelControl1.Controls.Add(Me.lblLegendDesc3)
        Me.PanelControl1.Controls.Add(Me.lblLegendDesc1)
        Me.PanelControl1.Controls.Add(Me.lblLegendDesc2)
        Me.PanelControl1.Dock = System.Windows.Forms.DockStyle.Right
        Me.PanelControl1.Location = New System.Drawing.Point(802, 2)
        Me.PanelControl1.Name = "PanelControl1"
        Me.PanelControl1.Size = New System.Drawing.Size(192, 112)
        Me.PanelControl1.TabIndex = 14
        '
        'lblLegend
        '
        Me.lblLegend.Appearance.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblLegend.Appearance.ForeColor = System.Drawing.Color.Red
        Me.lblLegend.Appearance.Options.UseFont = True
        Me.lblLegend.Appearance.Options.UseForeColor = True
        Me.lblLegend.Location = New System.Drawing.Point(6, 5)
        Me.lblLegend.Name = "lblLegend"
        Me.lblLegend.Size = New System.Drawing.Size(54, 13)
        Me.lblLegend.TabIndex = 9
        Me.lblLegend.Text = "lblLegend"
        '
        'lblLegendDesc3
        '
        Me.lblLegendDesc3.Appearance.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblLegendDesc3.Appearance.ForeColor = System.Drawing.Color.Black
        Me.lblLegendDesc3.Appearance.Options.UseFont = True
        Me.lblLegendDesc3.Appearance.Options.UseForeColor = True
        Me.lblLegendDesc3.Appearance.Options.UseTextOptions = True
        Me.lblLegendDesc3.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.lblLegendDesc3.AutoSizeMode = DevExpress.XtraEditors.LabelAutoSizeMode.Vertical
        Me.lblLegendDesc3.Location = New System.Drawing.Point(28, 94)
        Me.lblLegendDesc3.Name = "lblLegendDesc3"
        Me.lblLegendDesc3.Size = New System.Drawing.Size(150, 13)
        Me.lblLegendDesc3.TabIndex = 12
        Me.lblLegendDesc3.Text = "lblLegendDesc3"
        '
        'lblLegendDesc1
        '
        Me.lblLegendDesc1.Appearance.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblLegendDesc1.Appearance.ForeColor = System.Drawing.Color.Black
        Me.lblLegendDesc1.Appearance.Options.UseFont = True
        Me.lblLegendDesc1.Appearance.Options.UseForeColor = True
        Me.lblLegendDesc1.Appearance.Options.UseTextOptions = True
        Me.lblLegendDesc1.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.lblLegendDesc1.AutoSizeMode = DevExpress.XtraEditors.LabelAutoSizeMode.Vertical
        Me.lblLegendDesc1.Location = New System.Drawing.Point(28, 57)
        Me.lblLegendDesc1.Name = "lblLegendDesc1"
        Me.lblLegendDesc1.Size = New System.Drawing.Size(150, 13)
        Me.lblLegendDesc1.TabIndex = 10
        Me.lblLegendDesc1.Text = "lblLegendDesc1"
        '
        'lblLegendDesc2
        '
        Me.lblLegendDesc2.Appearance.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblLegendDesc2.Appearance.ForeColor = System.Drawing.Color.Black
        Me.lblLegendDesc2.Appearance.Options.UseFont = True
        Me.lblLegendDesc2.Appearance.Options.UseForeColor = True
        Me.lblLegendDesc2.Appearance.Options.UseTextOptions = True
        Me.lblLegendDesc2.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.lblLegendDesc2.AutoSizeMode = DevExpress.XtraEditors.LabelAutoSizeMode.Vertical
        Me.lblLegendDesc2.Location = New System.Drawing.Point(28, 75)
        Me.lblLegendDesc2.Name = "lblLegendDesc2"
        Me.lblLegendDesc2.Size = New System.Drawing.Size(150, 13)
        Me.lblLegendDesc2.TabIndex = 11
        Me.lblLegendDesc2.Text = "lblLegendDesc2"
        '
        'SaveFile
        '
        Me.SaveFile.DefaultExt = "xls"
        Me.SaveFile.FileName = "CashFlowMagement"
        '
        'dvpRegenCashFlow
        '
        Me.dvpRegenCashFlow.ValidationMode = DevExpress.XtraEditors.DXErrorProvider.ValidationMode.[Auto]
        '
        'UCRCCashFlowManagement
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.Controls.Add(Me.PanelDeal)
        Me.Name = "UCRCCashFlowManagement"
        Me.Size = New System.Drawing.Size(1000, 600)
        CType(Me.PanelDeal, System.ComponentModel.ISupportInitialize).EndInit()
        Me.PanelDeal.ResumeLayout(False)
        CType(Me.PanelControl2, System.ComponentModel.ISupportInitialize).EndInit()
        Me.PanelControl2.ResumeLayout(False)
        CType(Me.grdTrn, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.grdCashFlowTrn, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.cmbSettlementLeg, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.pTran, System.ComponentModel.ISupportInitialize).EndInit()
        Me.pTran.ResumeLayout(False)
        CType(Me.GcFilterCriteria, System.ComponentModel.ISupportInitialize).EndInit()
        Me.GcFilterCriteria.ResumeLayout(False)
        Me.GcFilterCriteria.PerformLayout()
        CType(Me.cmbCycle.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.cmbCurrency.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.cmbFundCode.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PanelControl3, System.ComponentModel.ISupportInitialize).EndInit()
        Me.PanelControl3.ResumeLayout(False)
        CType(Me.PanelControl1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.PanelControl1.ResumeLayout(False)
        Me.PanelControl1.PerformLayout()
        CType(Me.dvpRegenCashFlow, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)

    End Sub

    Friend WithEvents PanelDeal As DevExpress.XtraEditors.PanelControl
    Friend WithEvents pTran As DevExpress.XtraEditors.PanelControl
    Friend WithEvents lblFund As DevExpress.XtraEditors.LabelControl
    Friend WithEvents cmbFundCode As FendarenControls.FendarenLookUpEdit
    Friend WithEvents lblCurrency As DevExpress.XtraEditors.LabelControl
    Friend WithEvents PanelControl1 As DevExpress.XtraEditors.PanelControl
    Friend WithEvents lblLegend As DevExpress.XtraEditors.LabelControl
    Friend WithEvents lblLegendDesc3 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents lblLegendDesc1 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents lblLegendDesc2 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents PanelControl2 As DevExpress.XtraEditors.PanelControl
    Friend WithEvents grdTrn As DevExpress.XtraGrid.GridControl
    Friend WithEvents grdCashFlowTrn As DevExpress.XtraGrid.Views.Grid.GridView
    Friend WithEvents gcSettlementLegFlag As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents gcqFundCode As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents gcqTrnCode As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents gcStockCurrency As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents gcAmountSC As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents gcType As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents gcqCshID As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents gcTransactionID As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents cmbSettlementLeg As DevExpress.XtraEditors.Repository.RepositoryItemComboBox
    Friend WithEvents PanelControl3 As DevExpress.XtraEditors.PanelControl
    Friend WithEvents btnLoadAll As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents btnSave As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents btnGenerateCashFlow As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents GcFilterCriteria As DevExpress.XtraEditors.GroupControl
    Friend WithEvents btnExport As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents SaveFile As SaveFileDialog
    Friend WithEvents cmbCurrency As FendarenControls.FendarenLookUpEdit
    Friend WithEvents cmbCycle As DevExpress.XtraEditors.ComboBoxEdit
    Friend WithEvents lblCycle As DevExpress.XtraEditors.LabelControl
    Friend WithEvents dvpRegenCashFlow As DevExpress.XtraEditors.DXErrorProvider.DXValidationProvider
    Friend WithEvents gcSelect As DevExpress.XtraGrid.Columns.GridColumn
End Class
