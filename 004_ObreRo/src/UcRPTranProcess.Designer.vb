Imports ZallaNia
Imports DevExpress.XtraGrid.Views.Grid
Imports NordeTor
<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Public Class UcRPTranProcess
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
        Dim ConditionValidationRule2 As DevExpress.XtraEditors.DXErrorProvider.ConditionValidationRule = New DevExpress.XtraEditors.DXErrorProvider.ConditionValidationRule()
        Me.GrpProcessOption = New DevExpress.XtraEditors.GroupControl()
        Me.LblProcessType = New DevExpress.XtraEditors.LabelControl()
        Me.CmbIntExt = New DevExpress.XtraEditors.ComboBoxEdit()
        Me.LblCycle = New DevExpress.XtraEditors.LabelControl()
        Me.CmbCycle = New DevExpress.XtraEditors.ComboBoxEdit()
        Me.LblBizDate = New DevExpress.XtraEditors.LabelControl()
        Me.DtBizDate = New DevExpress.XtraEditors.DateEdit()
        Me.BtnProcess = New DevExpress.XtraEditors.SimpleButton()
        Me.PnExternalManager = New DevExpress.XtraEditors.PanelControl()
        Me.BtnMapFundCode = New DevExpress.XtraEditors.SimpleButton()
        Me.BtnMapCashStockCode = New DevExpress.XtraEditors.SimpleButton()
        Me.SplitCC = New DevExpress.XtraEditors.SplitContainerControl()
        Me.GridTranInt = New DevExpress.XtraGrid.GridControl()
        Me.GvTranInt = New DevExpress.XtraGrid.Views.BandedGrid.BandedGridView()
        Me.GridBandProduct = New DevExpress.XtraGrid.Views.BandedGrid.GridBand()
        Me.GridBandStatistic = New DevExpress.XtraGrid.Views.BandedGrid.GridBand()
        Me.GridBand3 = New DevExpress.XtraGrid.Views.BandedGrid.GridBand()
        Me.Col_Type = New DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn()
        Me.Col_Tick = New DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn()
        Me.Col_Item = New DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn()
        Me.Col_ProdType = New DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn()
        Me.Col_WorkSheet = New DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn()
        Me.Col_Status = New DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn()
        Me.Col_Total = New DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn()
        Me.Col_Done = New DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn()
        Me.Col_Pending = New DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn()
        Me.Col_Failed = New DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn()
        Me.RP_ChkItem = New DevExpress.XtraEditors.Repository.RepositoryItemCheckEdit()
        Me.RP_Status = New DevExpress.XtraEditors.Repository.RepositoryItemProgressBar()
        Me.GridTranExt = New DevExpress.XtraGrid.GridControl()
        Me.GvTranExt = New DevExpress.XtraGrid.Views.BandedGrid.BandedGridView()
        Me.GridBand4 = New DevExpress.XtraGrid.Views.BandedGrid.GridBand()
        Me.GridBandExtManager = New DevExpress.XtraGrid.Views.BandedGrid.GridBand()
        Me.GridBandBnd = New DevExpress.XtraGrid.Views.BandedGrid.GridBand()
        Me.GridBandCash = New DevExpress.XtraGrid.Views.BandedGrid.GridBand()
        Me.GridBandEquity = New DevExpress.XtraGrid.Views.BandedGrid.GridBand()
        Me.GvColSelection = New DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn()
        Me.GvColManager = New DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn()
        Me.GvColFileExist = New DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn()
        Me.GvColBndTotal = New DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn()
        Me.GvColBndDone = New DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn()
        Me.GvColCshTotal = New DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn()
        Me.GvColCshDone = New DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn()
        Me.GvColEqtTotal = New DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn()
        Me.GvColEqtDone = New DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn()
        Me.RepositoryItemCheckEdit1 = New DevExpress.XtraEditors.Repository.RepositoryItemCheckEdit()
        Me.GrpInfo = New DevExpress.XtraEditors.GroupControl()
        Me.ListExtUpload = New DevExpress.XtraEditors.ListBoxControl()
        Me.DvpTranProcess = New DevExpress.XtraEditors.DXErrorProvider.DXValidationProvider(Me.components)
        CType(Me.GrpProcessOption, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.CmbIntExt.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.CmbCycle.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.DtBizDate.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PnExternalManager, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.SplitCC, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.GridTranInt, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.GvTranInt, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.RP_ChkItem, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.RP_Status, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.GridTranExt, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.GvTranExt, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.RepositoryItemCheckEdit1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.GrpInfo, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.ListExtUpload, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.DvpTranProcess, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.GrpProcessOption.SuspendLayout()
        Me.PnExternalManager.SuspendLayout()
        Me.SplitCC.SuspendLayout()
        Me.GrpInfo.SuspendLayout()
        Me.SuspendLayout()
        '
        'GrpProcessOption
        '
        Me.GrpProcessOption.Controls.Add(Me.LblProcessType)
        Me.GrpProcessOption.Controls.Add(Me.CmbIntExt)
        Me.GrpProcessOption.Controls.Add(Me.LblCycle)
        Me.GrpProcessOption.Controls.Add(Me.CmbCycle)
        Me.GrpProcessOption.Controls.Add(Me.LblBizDate)
        Me.GrpProcessOption.Controls.Add(Me.DtBizDate)
        Me.GrpProcessOption.Controls.Add(Me.BtnProcess)
        Me.GrpProcessOption.Controls.Add(Me.PnExternalManager)
        Me.GrpProcessOption.Dock = System.Windows.Forms.DockStyle.Top
        Me.GrpProcessOption.Location = New System.Drawing.Point(0, 0)
        Me.GrpProcessOption.Name = "GrpProcessOption"
        Me.GrpProcessOption.Size = New System.Drawing.Size(900, 95)
        Me.GrpProcessOption.TabIndex = 0
        Me.GrpProcessOption.Text = "GrpProcessOption"
        '
        'LblProcessType
        '
        Me.LblProcessType.Location = New System.Drawing.Point(12, 33)
        Me.LblProcessType.Name = "LblProcessType"
        Me.LblProcessType.TabIndex = 0
        Me.LblProcessType.Text = "Process Type:"
        '
        'CmbIntExt
        '
        Me.CmbIntExt.Location = New System.Drawing.Point(100, 30)
        Me.CmbIntExt.Name = "CmbIntExt"
        Me.CmbIntExt.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.CmbIntExt.Properties.Items.AddRange(New Object() {"Internal", "External"})
        Me.CmbIntExt.Properties.TextEditStyle = DevExpress.XtraEditors.Controls.TextEditStyles.DisableTextEditor
        Me.CmbIntExt.Size = New System.Drawing.Size(130, 20)
        Me.CmbIntExt.TabIndex = 1
        ConditionValidationRule1.ConditionOperator = DevExpress.XtraEditors.DXErrorProvider.ConditionOperator.IsNotBlank
        ConditionValidationRule1.ErrorText = "This value is not valid"
        Me.DvpTranProcess.SetValidationRule(Me.CmbIntExt, ConditionValidationRule1)
        '
        'LblCycle
        '
        Me.LblCycle.Location = New System.Drawing.Point(250, 33)
        Me.LblCycle.Name = "LblCycle"
        Me.LblCycle.TabIndex = 2
        Me.LblCycle.Text = "Cycle:"
        '
        'CmbCycle
        '
        Me.CmbCycle.Location = New System.Drawing.Point(300, 30)
        Me.CmbCycle.Name = "CmbCycle"
        Me.CmbCycle.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.CmbCycle.Properties.Items.AddRange(New Object() {"Cycle 1", "Cycle 2"})
        Me.CmbCycle.Properties.TextEditStyle = DevExpress.XtraEditors.Controls.TextEditStyles.DisableTextEditor
        Me.CmbCycle.Size = New System.Drawing.Size(130, 20)
        Me.CmbCycle.TabIndex = 3
        ConditionValidationRule2.ConditionOperator = DevExpress.XtraEditors.DXErrorProvider.ConditionOperator.IsNotBlank
        ConditionValidationRule2.ErrorText = "This value is not valid"
        Me.DvpTranProcess.SetValidationRule(Me.CmbCycle, ConditionValidationRule2)
        '
        'LblBizDate
        '
        Me.LblBizDate.Location = New System.Drawing.Point(450, 33)
        Me.LblBizDate.Name = "LblBizDate"
        Me.LblBizDate.TabIndex = 4
        Me.LblBizDate.Text = "Business Date:"
        '
        'DtBizDate
        '
        Me.DtBizDate.EditValue = Nothing
        Me.DtBizDate.Location = New System.Drawing.Point(540, 30)
        Me.DtBizDate.Name = "DtBizDate"
        Me.DtBizDate.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.DtBizDate.Size = New System.Drawing.Size(120, 20)
        Me.DtBizDate.TabIndex = 5
        '
        'BtnProcess
        '
        Me.BtnProcess.Location = New System.Drawing.Point(680, 28)
        Me.BtnProcess.Name = "BtnProcess"
        Me.BtnProcess.Size = New System.Drawing.Size(90, 25)
        Me.BtnProcess.TabIndex = 6
        Me.BtnProcess.Text = "Process"
        '
        'PnExternalManager
        '
        Me.PnExternalManager.BorderStyle = DevExpress.XtraEditors.Controls.BorderStyles.NoBorder
        Me.PnExternalManager.Controls.Add(Me.BtnMapFundCode)
        Me.PnExternalManager.Controls.Add(Me.BtnMapCashStockCode)
        Me.PnExternalManager.Location = New System.Drawing.Point(12, 60)
        Me.PnExternalManager.Name = "PnExternalManager"
        Me.PnExternalManager.Size = New System.Drawing.Size(250, 28)
        Me.PnExternalManager.TabIndex = 7
        Me.PnExternalManager.Visible = False
        '
        'BtnMapFundCode
        '
        Me.BtnMapFundCode.Location = New System.Drawing.Point(0, 2)
        Me.BtnMapFundCode.Name = "BtnMapFundCode"
        Me.BtnMapFundCode.Size = New System.Drawing.Size(110, 25)
        Me.BtnMapFundCode.TabIndex = 0
        Me.BtnMapFundCode.Text = "Map Fund"
        '
        'BtnMapCashStockCode
        '
        Me.BtnMapCashStockCode.Location = New System.Drawing.Point(120, 2)
        Me.BtnMapCashStockCode.Name = "BtnMapCashStockCode"
        Me.BtnMapCashStockCode.Size = New System.Drawing.Size(110, 25)
        Me.BtnMapCashStockCode.TabIndex = 1
        Me.BtnMapCashStockCode.Text = "Map Cash CP"
        '
        'SplitCC
        '
        Me.SplitCC.Dock = System.Windows.Forms.DockStyle.Fill
        Me.SplitCC.Horizontal = False
        Me.SplitCC.Location = New System.Drawing.Point(0, 95)
        Me.SplitCC.Name = "SplitCC"
        Me.SplitCC.Panel1.Controls.Add(Me.GridTranInt)
        Me.SplitCC.Panel1.Controls.Add(Me.GridTranExt)
        Me.SplitCC.Panel2.Controls.Add(Me.GrpInfo)
        Me.SplitCC.Size = New System.Drawing.Size(900, 505)
        Me.SplitCC.SplitterPosition = 330
        Me.SplitCC.TabIndex = 1
        '
        'GridTranInt
        '
        Me.GridTranInt.Dock = System.Windows.Forms.DockStyle.Fill
        Me.GridTranInt.Location = New System.Drawing.Point(0, 0)
        Me.GridTranInt.MainView = Me.GvTranInt
        Me.GridTranInt.Name = "GridTranInt"
        Me.GridTranInt.RepositoryItems.AddRange(New DevExpress.XtraEditors.Repository.RepositoryItem() {Me.RP_ChkItem, Me.RP_Status})
        Me.GridTranInt.Size = New System.Drawing.Size(900, 330)
        Me.GridTranInt.TabIndex = 0
        Me.GridTranInt.ViewCollection.AddRange(New DevExpress.XtraGrid.Views.Base.BaseView() {Me.GvTranInt})
        '
        'GvTranInt
        '
        Me.GvTranInt.Bands.AddRange(New DevExpress.XtraGrid.Views.BandedGrid.GridBand() {Me.GridBandProduct, Me.GridBandStatistic, Me.GridBand3})
        Me.GvTranInt.Columns.AddRange(New DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn() {Me.Col_Type, Me.Col_Tick, Me.Col_Item, Me.Col_ProdType, Me.Col_WorkSheet, Me.Col_Status, Me.Col_Total, Me.Col_Done, Me.Col_Pending, Me.Col_Failed})
        Me.GvTranInt.GridControl = Me.GridTranInt
        Me.GvTranInt.Name = "GvTranInt"
        Me.GvTranInt.OptionsView.ShowGroupPanel = False
        '
        'GridBandProduct
        '
        Me.GridBandProduct.Caption = "Product"
        Me.GridBandProduct.Columns.Add(Me.Col_Tick)
        Me.GridBandProduct.Columns.Add(Me.Col_Item)
        '
        'GridBandStatistic
        '
        Me.GridBandStatistic.Caption = "Statistic"
        Me.GridBandStatistic.Columns.Add(Me.Col_Status)
        Me.GridBandStatistic.Columns.Add(Me.Col_Total)
        Me.GridBandStatistic.Columns.Add(Me.Col_Done)
        Me.GridBandStatistic.Columns.Add(Me.Col_Pending)
        Me.GridBandStatistic.Columns.Add(Me.Col_Failed)
        '
        'GridBand3
        '
        Me.GridBand3.Caption = "GridBand3"
        Me.GridBand3.Columns.Add(Me.Col_Type)
        Me.GridBand3.Columns.Add(Me.Col_ProdType)
        Me.GridBand3.Columns.Add(Me.Col_WorkSheet)
        '
        'Col_Type
        '
        Me.Col_Type.Caption = "Type"
        Me.Col_Type.FieldName = "Type"
        Me.Col_Type.Name = "Col_Type"
        Me.Col_Type.OptionsColumn.AllowEdit = False
        Me.Col_Type.Width = 90
        '
        'Col_Tick
        '
        Me.Col_Tick.Caption = "Process"
        Me.Col_Tick.ColumnEdit = Me.RP_ChkItem
        Me.Col_Tick.FieldName = "iProcess"
        Me.Col_Tick.Name = "Col_Tick"
        Me.Col_Tick.Visible = True
        Me.Col_Tick.VisibleIndex = 0
        Me.Col_Tick.Width = 60
        '
        'Col_Item
        '
        Me.Col_Item.Caption = "Item"
        Me.Col_Item.FieldName = "Item"
        Me.Col_Item.Name = "Col_Item"
        Me.Col_Item.OptionsColumn.AllowEdit = False
        Me.Col_Item.Visible = True
        Me.Col_Item.VisibleIndex = 1
        Me.Col_Item.Width = 90
        '
        'Col_ProdType
        '
        Me.Col_ProdType.Caption = "Product Type"
        Me.Col_ProdType.FieldName = "qProductType"
        Me.Col_ProdType.Name = "Col_ProdType"
        Me.Col_ProdType.OptionsColumn.AllowEdit = False
        Me.Col_ProdType.Width = 90
        '
        'Col_WorkSheet
        '
        Me.Col_WorkSheet.Caption = "Work Sheet"
        Me.Col_WorkSheet.FieldName = "WorkSheet"
        Me.Col_WorkSheet.Name = "Col_WorkSheet"
        Me.Col_WorkSheet.OptionsColumn.AllowEdit = False
        Me.Col_WorkSheet.Width = 90
        '
        'Col_Status
        '
        Me.Col_Status.Caption = "Status"
        Me.Col_Status.ColumnEdit = Me.RP_Status
        Me.Col_Status.FieldName = "Status"
        Me.Col_Status.Name = "Col_Status"
        Me.Col_Status.OptionsColumn.AllowEdit = False
        Me.Col_Status.Visible = True
        Me.Col_Status.VisibleIndex = 2
        Me.Col_Status.Width = 90
        '
        'Col_Total
        '
        Me.Col_Total.Caption = "Total"
        Me.Col_Total.FieldName = "Total"
        Me.Col_Total.Name = "Col_Total"
        Me.Col_Total.OptionsColumn.AllowEdit = False
        Me.Col_Total.Visible = True
        Me.Col_Total.VisibleIndex = 3
        Me.Col_Total.Width = 90
        '
        'Col_Done
        '
        Me.Col_Done.Caption = "Done"
        Me.Col_Done.FieldName = "Done"
        Me.Col_Done.Name = "Col_Done"
        Me.Col_Done.OptionsColumn.AllowEdit = False
        Me.Col_Done.Visible = True
        Me.Col_Done.VisibleIndex = 4
        Me.Col_Done.Width = 90
        '
        'Col_Pending
        '
        Me.Col_Pending.Caption = "Pending"
        Me.Col_Pending.FieldName = "Pending"
        Me.Col_Pending.Name = "Col_Pending"
        Me.Col_Pending.OptionsColumn.AllowEdit = False
        Me.Col_Pending.Visible = True
        Me.Col_Pending.VisibleIndex = 5
        Me.Col_Pending.Width = 90
        '
        'Col_Failed
        '
        Me.Col_Failed.Caption = "Failed"
        Me.Col_Failed.FieldName = "Failed"
        Me.Col_Failed.Name = "Col_Failed"
        Me.Col_Failed.OptionsColumn.AllowEdit = False
        Me.Col_Failed.Visible = True
        Me.Col_Failed.VisibleIndex = 6
        Me.Col_Failed.Width = 90
        '
        'RP_ChkItem
        '
        Me.RP_ChkItem.AutoHeight = False
        Me.RP_ChkItem.Name = "RP_ChkItem"
        '
        'RP_Status
        '
        Me.RP_Status.Name = "RP_Status"
        Me.RP_Status.ShowTitle = True
        '
        'GridTranExt
        '
        Me.GridTranExt.Dock = System.Windows.Forms.DockStyle.Fill
        Me.GridTranExt.Location = New System.Drawing.Point(0, 0)
        Me.GridTranExt.MainView = Me.GvTranExt
        Me.GridTranExt.Name = "GridTranExt"
        Me.GridTranExt.RepositoryItems.AddRange(New DevExpress.XtraEditors.Repository.RepositoryItem() {Me.RepositoryItemCheckEdit1})
        Me.GridTranExt.Size = New System.Drawing.Size(900, 330)
        Me.GridTranExt.TabIndex = 0
        Me.GridTranExt.ViewCollection.AddRange(New DevExpress.XtraGrid.Views.Base.BaseView() {Me.GvTranExt})
        '
        'GvTranExt
        '
        Me.GvTranExt.Bands.AddRange(New DevExpress.XtraGrid.Views.BandedGrid.GridBand() {Me.GridBand4, Me.GridBandExtManager, Me.GridBandBnd, Me.GridBandCash, Me.GridBandEquity})
        Me.GvTranExt.Columns.AddRange(New DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn() {Me.GvColSelection, Me.GvColManager, Me.GvColFileExist, Me.GvColBndTotal, Me.GvColBndDone, Me.GvColCshTotal, Me.GvColCshDone, Me.GvColEqtTotal, Me.GvColEqtDone})
        Me.GvTranExt.GridControl = Me.GridTranExt
        Me.GvTranExt.Name = "GvTranExt"
        Me.GvTranExt.OptionsView.ShowGroupPanel = False
        '
        'GridBand4
        '
        Me.GridBand4.Caption = "GridBand4"
        Me.GridBand4.Columns.Add(Me.GvColSelection)
        '
        'GridBandExtManager
        '
        Me.GridBandExtManager.Caption = "External Manager"
        Me.GridBandExtManager.Columns.Add(Me.GvColManager)
        Me.GridBandExtManager.Columns.Add(Me.GvColFileExist)
        '
        'GridBandBnd
        '
        Me.GridBandBnd.Caption = "Bond"
        Me.GridBandBnd.Columns.Add(Me.GvColBndTotal)
        Me.GridBandBnd.Columns.Add(Me.GvColBndDone)
        '
        'GridBandCash
        '
        Me.GridBandCash.Caption = "Cash"
        Me.GridBandCash.Columns.Add(Me.GvColCshTotal)
        Me.GridBandCash.Columns.Add(Me.GvColCshDone)
        '
        'GridBandEquity
        '
        Me.GridBandEquity.Caption = "Equity"
        Me.GridBandEquity.Columns.Add(Me.GvColEqtTotal)
        Me.GridBandEquity.Columns.Add(Me.GvColEqtDone)
        '
        'GvColSelection
        '
        Me.GvColSelection.Caption = "Select"
        Me.GvColSelection.ColumnEdit = Me.RepositoryItemCheckEdit1
        Me.GvColSelection.FieldName = "Select"
        Me.GvColSelection.Name = "GvColSelection"
        Me.GvColSelection.Visible = True
        Me.GvColSelection.VisibleIndex = 0
        Me.GvColSelection.Width = 60
        '
        'GvColManager
        '
        Me.GvColManager.Caption = "External Manager"
        Me.GvColManager.FieldName = "qManagerCode"
        Me.GvColManager.Name = "GvColManager"
        Me.GvColManager.OptionsColumn.AllowEdit = False
        Me.GvColManager.Visible = True
        Me.GvColManager.VisibleIndex = 1
        Me.GvColManager.Width = 90
        '
        'GvColFileExist
        '
        Me.GvColFileExist.Caption = "File Exist"
        Me.GvColFileExist.FieldName = "FileExist"
        Me.GvColFileExist.Name = "GvColFileExist"
        Me.GvColFileExist.OptionsColumn.AllowEdit = False
        Me.GvColFileExist.Visible = True
        Me.GvColFileExist.VisibleIndex = 2
        Me.GvColFileExist.Width = 90
        '
        'GvColBndTotal
        '
        Me.GvColBndTotal.Caption = "Total"
        Me.GvColBndTotal.FieldName = "BondTotal"
        Me.GvColBndTotal.Name = "GvColBndTotal"
        Me.GvColBndTotal.OptionsColumn.AllowEdit = False
        Me.GvColBndTotal.Visible = True
        Me.GvColBndTotal.VisibleIndex = 3
        Me.GvColBndTotal.Width = 90
        '
        'GvColBndDone
        '
        Me.GvColBndDone.Caption = "Done"
        Me.GvColBndDone.FieldName = "BondDone"
        Me.GvColBndDone.Name = "GvColBndDone"
        Me.GvColBndDone.OptionsColumn.AllowEdit = False
        Me.GvColBndDone.Visible = True
        Me.GvColBndDone.VisibleIndex = 4
        Me.GvColBndDone.Width = 90
        '
        'GvColCshTotal
        '
        Me.GvColCshTotal.Caption = "Total"
        Me.GvColCshTotal.FieldName = "CashTotal"
        Me.GvColCshTotal.Name = "GvColCshTotal"
        Me.GvColCshTotal.OptionsColumn.AllowEdit = False
        Me.GvColCshTotal.Visible = True
        Me.GvColCshTotal.VisibleIndex = 5
        Me.GvColCshTotal.Width = 90
        '
        'GvColCshDone
        '
        Me.GvColCshDone.Caption = "Done"
        Me.GvColCshDone.FieldName = "CashDone"
        Me.GvColCshDone.Name = "GvColCshDone"
        Me.GvColCshDone.OptionsColumn.AllowEdit = False
        Me.GvColCshDone.Visible = True
        Me.GvColCshDone.VisibleIndex = 6
        Me.GvColCshDone.Width = 90
        '
        'GvColEqtTotal
        '
        Me.GvColEqtTotal.Caption = "Total"
        Me.GvColEqtTotal.FieldName = "EquityTotal"
        Me.GvColEqtTotal.Name = "GvColEqtTotal"
        Me.GvColEqtTotal.OptionsColumn.AllowEdit = False
        Me.GvColEqtTotal.Visible = True
        Me.GvColEqtTotal.VisibleIndex = 7
        Me.GvColEqtTotal.Width = 90
        '
        'GvColEqtDone
        '
        Me.GvColEqtDone.Caption = "Done"
        Me.GvColEqtDone.FieldName = "EquityDone"
        Me.GvColEqtDone.Name = "GvColEqtDone"
        Me.GvColEqtDone.OptionsColumn.AllowEdit = False
        Me.GvColEqtDone.Visible = True
        Me.GvColEqtDone.VisibleIndex = 8
        Me.GvColEqtDone.Width = 90
        '
        'RepositoryItemCheckEdit1
        '
        Me.RepositoryItemCheckEdit1.AutoHeight = False
        Me.RepositoryItemCheckEdit1.Name = "RepositoryItemCheckEdit1"
        '
        'GrpInfo
        '
        Me.GrpInfo.Controls.Add(Me.ListExtUpload)
        Me.GrpInfo.Dock = System.Windows.Forms.DockStyle.Fill
        Me.GrpInfo.Location = New System.Drawing.Point(0, 0)
        Me.GrpInfo.Name = "GrpInfo"
        Me.GrpInfo.Size = New System.Drawing.Size(900, 170)
        Me.GrpInfo.TabIndex = 0
        Me.GrpInfo.Text = "GrpInfo"
        '
        'ListExtUpload
        '
        Me.ListExtUpload.Dock = System.Windows.Forms.DockStyle.Fill
        Me.ListExtUpload.Location = New System.Drawing.Point(2, 21)
        Me.ListExtUpload.Name = "ListExtUpload"
        Me.ListExtUpload.Size = New System.Drawing.Size(896, 147)
        Me.ListExtUpload.TabIndex = 0
        '
        'DvpTranProcess
        '
        Me.DvpTranProcess.ValidationMode = DevExpress.XtraEditors.DXErrorProvider.ValidationMode.Manual
        '
        'UcRPTranProcess
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.Controls.Add(Me.SplitCC)
        Me.Controls.Add(Me.GrpProcessOption)
        Me.Name = "UcRPTranProcess"
        Me.Size = New System.Drawing.Size(900, 600)
        CType(Me.GrpProcessOption, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.CmbIntExt.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.CmbCycle.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.DtBizDate.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PnExternalManager, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.SplitCC, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.GridTranInt, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.GvTranInt, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.RP_ChkItem, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.RP_Status, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.GridTranExt, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.GvTranExt, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.RepositoryItemCheckEdit1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.GrpInfo, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.ListExtUpload, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.DvpTranProcess, System.ComponentModel.ISupportInitialize).EndInit()
        Me.GrpProcessOption.ResumeLayout(False)
        Me.PnExternalManager.ResumeLayout(False)
        Me.SplitCC.ResumeLayout(False)
        Me.GrpInfo.ResumeLayout(False)
        Me.GrpProcessOption.PerformLayout()
        Me.ResumeLayout(False)

    End Sub


    Friend WithEvents GridBand3 As DevExpress.XtraGrid.Views.BandedGrid.GridBand
    Friend WithEvents GridBand4 As DevExpress.XtraGrid.Views.BandedGrid.GridBand
    Friend WithEvents LblProcessType As DevExpress.XtraEditors.LabelControl
    Friend WithEvents LblCycle As DevExpress.XtraEditors.LabelControl
    Friend WithEvents BtnProcess As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents ListExtUpload As DevExpress.XtraEditors.ListBoxControl
    Friend WithEvents RP_ChkItem As DevExpress.XtraEditors.Repository.RepositoryItemCheckEdit
    Friend WithEvents RP_Status As DevExpress.XtraEditors.Repository.RepositoryItemProgressBar
    Friend WithEvents GvTranInt As DevExpress.XtraGrid.Views.BandedGrid.BandedGridView
    Friend WithEvents Col_Tick As DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn
    Friend WithEvents Col_Item As DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn
    Friend WithEvents Col_Status As DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn
    Friend WithEvents Col_Total As DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn
    Friend WithEvents GridBandStatistic As DevExpress.XtraGrid.Views.BandedGrid.GridBand
    Friend WithEvents Col_Done As DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn
    Friend WithEvents Col_Pending As DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn
    Friend WithEvents Col_Failed As DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn
    Friend WithEvents GridTranInt As DevExpress.XtraGrid.GridControl
    Friend WithEvents GrpInfo As DevExpress.XtraEditors.GroupControl
    Friend WithEvents Col_Type As DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn
    Friend WithEvents Col_ProdType As DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn
    Friend WithEvents Col_WorkSheet As DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn
    Friend WithEvents GridBandProduct As DevExpress.XtraGrid.Views.BandedGrid.GridBand
    Friend WithEvents GrpProcessOption As DevExpress.XtraEditors.GroupControl
    Friend WithEvents DvpTranProcess As DevExpress.XtraEditors.DXErrorProvider.DXValidationProvider
    Friend WithEvents SplitCC As DevExpress.XtraEditors.SplitContainerControl
    Friend WithEvents CmbCycle As DevExpress.XtraEditors.ComboBoxEdit
    Friend WithEvents PnExternalManager As DevExpress.XtraEditors.PanelControl
    Friend WithEvents BtnMapCashStockCode As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents BtnMapFundCode As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents CmbIntExt As DevExpress.XtraEditors.ComboBoxEdit
    Friend WithEvents DtBizDate As DevExpress.XtraEditors.DateEdit
    Friend WithEvents LblBizDate As DevExpress.XtraEditors.LabelControl
    Friend WithEvents GridTranExt As DevExpress.XtraGrid.GridControl
    Friend WithEvents GvTranExt As DevExpress.XtraGrid.Views.BandedGrid.BandedGridView
    Friend WithEvents GvColManager As DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn
    Friend WithEvents GvColFileExist As DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn
    Friend WithEvents GvColBndTotal As DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn
    Friend WithEvents GvColBndDone As DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn
    Friend WithEvents GvColCshTotal As DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn
    Friend WithEvents GvColCshDone As DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn
    Friend WithEvents GvColEqtTotal As DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn
    Friend WithEvents GvColEqtDone As DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn
    Friend WithEvents GvColSelection As DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn
    Friend WithEvents RepositoryItemCheckEdit1 As DevExpress.XtraEditors.Repository.RepositoryItemCheckEdit
    Friend WithEvents GridBandExtManager As DevExpress.XtraGrid.Views.BandedGrid.GridBand
    Friend WithEvents GridBandBnd As DevExpress.XtraGrid.Views.BandedGrid.GridBand
    Friend WithEvents GridBandCash As DevExpress.XtraGrid.Views.BandedGrid.GridBand
    Friend WithEvents GridBandEquity As DevExpress.XtraGrid.Views.BandedGrid.GridBand

#Region "Variables"
    Dim bCompleted As Boolean
    Dim iCompletedCount As Integer
#End Region

End Class
