Partial Class UcRPCurrencyForward
    Inherits DevExpress.XtraEditors.XtraUserControl

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()>
    Private Sub InitializeComponent()
        Me.components = New System.ComponentModel.Container()
        Dim GridFormatRule1 As DevExpress.XtraGrid.GridFormatRule = New DevExpress.XtraGrid.GridFormatRule()
        Dim FormatConditionRuleValue1 As DevExpress.XtraEditors.FormatConditionRuleValue = New DevExpress.XtraEditors.FormatConditionRuleValue()
        Dim ConditionValidationRule7 As DevExpress.XtraEditors.DXErrorProvider.ConditionValidationRule = New DevExpress.XtraEditors.DXErrorProvider.ConditionValidationRule()
        Dim ConditionValidationRule8 As DevExpress.XtraEditors.DXErrorProvider.ConditionValidationRule = New DevExpress.XtraEditors.DXErrorProvider.ConditionValidationRule()
        Dim ConditionValidationRule10 As DevExpress.XtraEditors.DXErrorProvider.ConditionValidationRule = New DevExpress.XtraEditors.DXErrorProvider.ConditionValidationRule()
        Dim ConditionValidationRule12 As DevExpress.XtraEditors.DXErrorProvider.ConditionValidationRule = New DevExpress.XtraEditors.DXErrorProvider.ConditionValidationRule()
        Dim ConditionValidationRule14 As DevExpress.XtraEditors.DXErrorProvider.ConditionValidationRule = New DevExpress.XtraEditors.DXErrorProvider.ConditionValidationRule()
        Dim ConditionValidationRule15 As DevExpress.XtraEditors.DXErrorProvider.ConditionValidationRule = New DevExpress.XtraEditors.DXErrorProvider.ConditionValidationRule()
        Dim SuperToolTip1 As DevExpress.Utils.SuperToolTip = New DevExpress.Utils.SuperToolTip()
        Dim ToolTipTitleItem1 As DevExpress.Utils.ToolTipTitleItem = New DevExpress.Utils.ToolTipTitleItem()
        Dim ToolTipItem1 As DevExpress.Utils.ToolTipItem = New DevExpress.Utils.ToolTipItem()
        Dim ConditionValidationRule16 As DevExpress.XtraEditors.DXErrorProvider.ConditionValidationRule = New DevExpress.XtraEditors.DXErrorProvider.ConditionValidationRule()
        Dim ConditionValidationRule17 As DevExpress.XtraEditors.DXErrorProvider.ConditionValidationRule = New DevExpress.XtraEditors.DXErrorProvider.ConditionValidationRule()
        Dim ConditionValidationRule18 As DevExpress.XtraEditors.DXErrorProvider.ConditionValidationRule = New DevExpress.XtraEditors.DXErrorProvider.ConditionValidationRule()
        Dim ConditionValidationRule19 As DevExpress.XtraEditors.DXErrorProvider.ConditionValidationRule = New DevExpress.XtraEditors.DXErrorProvider.ConditionValidationRule()
        Dim ConditionValidationRule20 As DevExpress.XtraEditors.DXErrorProvider.ConditionValidationRule = New DevExpress.XtraEditors.DXErrorProvider.ConditionValidationRule()
        Dim ConditionValidationRule21 As DevExpress.XtraEditors.DXErrorProvider.ConditionValidationRule = New DevExpress.XtraEditors.DXErrorProvider.ConditionValidationRule()
        Dim ConditionValidationRule22 As DevExpress.XtraEditors.DXErrorProvider.ConditionValidationRule = New DevExpress.XtraEditors.DXErrorProvider.ConditionValidationRule()
        Dim ConditionValidationRule23 As DevExpress.XtraEditors.DXErrorProvider.ConditionValidationRule = New DevExpress.XtraEditors.DXErrorProvider.ConditionValidationRule()
        Dim ConditionValidationRule24 As DevExpress.XtraEditors.DXErrorProvider.ConditionValidationRule = New DevExpress.XtraEditors.DXErrorProvider.ConditionValidationRule()
        Dim ConditionValidationRule25 As DevExpress.XtraEditors.DXErrorProvider.ConditionValidationRule = New DevExpress.XtraEditors.DXErrorProvider.ConditionValidationRule()
        Dim ConditionValidationRule26 As DevExpress.XtraEditors.DXErrorProvider.ConditionValidationRule = New DevExpress.XtraEditors.DXErrorProvider.ConditionValidationRule()
        Dim SuperToolTip2 As DevExpress.Utils.SuperToolTip = New DevExpress.Utils.SuperToolTip()
        Dim ToolTipTitleItem2 As DevExpress.Utils.ToolTipTitleItem = New DevExpress.Utils.ToolTipTitleItem()
        Dim ToolTipItem2 As DevExpress.Utils.ToolTipItem = New DevExpress.Utils.ToolTipItem()
        Dim ConditionValidationRule27 As DevExpress.XtraEditors.DXErrorProvider.ConditionValidationRule = New DevExpress.XtraEditors.DXErrorProvider.ConditionValidationRule()
        Dim ConditionValidationRule28 As DevExpress.XtraEditors.DXErrorProvider.ConditionValidationRule = New DevExpress.XtraEditors.DXErrorProvider.ConditionValidationRule()
        Dim SuperToolTip3 As DevExpress.Utils.SuperToolTip = New DevExpress.Utils.SuperToolTip()
        Dim ToolTipTitleItem3 As DevExpress.Utils.ToolTipTitleItem = New DevExpress.Utils.ToolTipTitleItem()
        Dim ToolTipItem3 As DevExpress.Utils.ToolTipItem = New DevExpress.Utils.ToolTipItem()
        Dim ConditionValidationRule36 As DevExpress.XtraEditors.DXErrorProvider.ConditionValidationRule = New DevExpress.XtraEditors.DXErrorProvider.ConditionValidationRule()
        Dim ConditionValidationRule37 As DevExpress.XtraEditors.DXErrorProvider.ConditionValidationRule = New DevExpress.XtraEditors.DXErrorProvider.ConditionValidationRule()
        Me.GvVeto = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.GvVetoErr = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.GcCcyFwd = New DevExpress.XtraEditors.GroupControl()
        Me.XtraScrollableControl1 = New DevExpress.XtraEditors.XtraScrollableControl()
        Me.GridControl1 = New DevExpress.XtraGrid.GridControl()
        Me.GridView1 = New DevExpress.XtraGrid.Views.Grid.GridView()
        Me.GvPCM = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.cmbRepresentative = New DevExpress.XtraEditors.Repository.RepositoryItemLookUpEdit()
        Me.GvFund = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.cmbFundCode = New DevExpress.XtraEditors.Repository.RepositoryItemLookUpEdit()
        Me.GvFaceValue = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.CalcFaceValue = New DevExpress.XtraEditors.Repository.RepositoryItemCalcEdit()
        Me.GvSettledAmt = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.CalcSettledAmt = New DevExpress.XtraEditors.Repository.RepositoryItemCalcEdit()
        Me.GvProfit = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.GvRemarks = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.GvClientRegion = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.GvClientType = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.GvInstructionID = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.GvGrpID = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.GvCurOrdID = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.GvClientRefPrice = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.CalcFwdPointClient = New DevExpress.XtraEditors.Repository.RepositoryItemCalcEdit()
        Me.GvMasterID = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.GvTrnCode = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.GvTradeDate = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.RepositoryItemDateEdit1 = New DevExpress.XtraEditors.Repository.RepositoryItemDateEdit()
        Me.GvSettleDate = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.RepositoryItemDateEdit2 = New DevExpress.XtraEditors.Repository.RepositoryItemDateEdit()
        Me.GvMaturityDate = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.RepositoryItemDateEdit3 = New DevExpress.XtraEditors.Repository.RepositoryItemDateEdit()
        Me.GvFixingDate = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.RepositoryItemDateEdit4 = New DevExpress.XtraEditors.Repository.RepositoryItemDateEdit()
        Me.GvCurrencyPair = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.cmbCurrencyPair = New DevExpress.XtraEditors.Repository.RepositoryItemLookUpEdit()
        Me.GvHedgeCurr = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.GvSettledCurr = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.GvStockCode = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.GvCounterParty = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.cmbCounterParty = New DevExpress.XtraEditors.Repository.RepositoryItemLookUpEdit()
        Me.GvForwardPrice = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.GvHoldingLeft = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.GvValCode = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.GvRefNo = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.riCurrencyPair = New DevExpress.XtraEditors.Repository.RepositoryItemComboBox()
        Me.PanelControl5 = New DevExpress.XtraEditors.PanelControl()
        Me.btnRefresh = New DevExpress.XtraEditors.SimpleButton()
        Me.txtTrnCode = New DevExpress.XtraEditors.TextEdit()
        Me.lblTrnCode = New DevExpress.XtraEditors.LabelControl()
        Me.lblFwdFV = New DevExpress.XtraEditors.LabelControl()
        Me.lblTotalRow = New DevExpress.XtraEditors.LabelControl()
        Me.txtTotalRow = New DevExpress.XtraEditors.TextEdit()
        Me.btnImport = New DevExpress.XtraEditors.SimpleButton()
        Me.lblText = New DevExpress.XtraEditors.LabelControl()
        Me.btnListHolding = New DevExpress.XtraEditors.SimpleButton()
        Me.btnList = New DevExpress.XtraEditors.SimpleButton()
        Me.btnSave = New DevExpress.XtraEditors.SimpleButton()
        Me.btnClear = New DevExpress.XtraEditors.SimpleButton()
        Me.PanelControl1 = New DevExpress.XtraEditors.PanelControl()
        Me.grpUploadErrorList = New DevExpress.XtraEditors.GroupControl()
        Me.ListBoxExcelUpload = New DevExpress.XtraEditors.ListBoxControl()
        Me.gcRelatedInfo = New DevExpress.XtraEditors.GroupControl()
        Me.pcRelatedInfo = New DevExpress.XtraEditors.PanelControl()
        Me.txtValCode = New DevExpress.XtraEditors.TextEdit()
        Me.PanelControl7 = New DevExpress.XtraEditors.PanelControl()
        Me.chkValCode = New DevExpress.XtraEditors.CheckEdit()
        Me.txtRefNo = New DevExpress.XtraEditors.TextEdit()
        Me.lblRefNo = New DevExpress.XtraEditors.LabelControl()
        Me.txtHedgeTagKey = New DevExpress.XtraEditors.TextEdit()
        Me.lblHedgeTagKey = New DevExpress.XtraEditors.LabelControl()
        Me.pcTreasuryDealer = New DevExpress.XtraEditors.PanelControl()
        Me.txtTreasuryDealer = New DevExpress.XtraEditors.TextEdit()
        Me.lblTreasuryDealer = New DevExpress.XtraEditors.LabelControl()
        Me.txtGroupID = New DevExpress.XtraEditors.TextEdit()
        Me.lblDealNo = New DevExpress.XtraEditors.LabelControl()
        Me.txtDealer = New DevExpress.XtraEditors.TextEdit()
        Me.lblDealer = New DevExpress.XtraEditors.LabelControl()
        Me.lblValCode = New DevExpress.XtraEditors.LabelControl()
        Me.PanelControl3 = New DevExpress.XtraEditors.PanelControl()
        Me.txtCshCP = New DevExpress.XtraEditors.TextEdit()
        Me.txtCurr = New DevExpress.XtraEditors.TextEdit()
        Me.txtCurr1 = New DevExpress.XtraEditors.TextEdit()
        Me.lblStockCode = New DevExpress.XtraEditors.LabelControl()
        Me.txtCurr2 = New DevExpress.XtraEditors.TextEdit()
        Me.Label3 = New System.Windows.Forms.Label()
        Me.Label1 = New System.Windows.Forms.Label()
        Me.Label2 = New System.Windows.Forms.Label()
        Me.gcOrderInfo = New DevExpress.XtraEditors.GroupControl()
        Me.lblFixingDate = New DevExpress.XtraEditors.LabelControl()
        Me.dtpFixingDate = New DevExpress.XtraEditors.DateEdit()
        Me.LblTradeDate = New DevExpress.XtraEditors.LabelControl()
        Me.pcSettledAmt = New DevExpress.XtraEditors.PanelControl()
        Me.lblSettledAmt = New DevExpress.XtraEditors.LabelControl()
        Me.CalcSettleAmt = New DevExpress.XtraEditors.CalcEdit()
        Me.pcFwdPt = New DevExpress.XtraEditors.PanelControl()
        Me.CalcFwdPointBnk = New DevExpress.XtraEditors.CalcEdit()
        Me.lblFwdPointBnk = New DevExpress.XtraEditors.LabelControl()
        Me.cmbSettledCurr = New DevExpress.XtraEditors.ComboBoxEdit()
        Me.gcReferencePrice = New DevExpress.XtraEditors.GroupControl()
        Me.pcListWSPrice = New DevExpress.XtraEditors.PanelControl()
        Me.lblListWSPrice = New DevExpress.XtraEditors.LabelControl()
        Me.CalcListWSPrice = New DevExpress.XtraEditors.CalcEdit()
        Me.pcListRefPrice = New DevExpress.XtraEditors.PanelControl()
        Me.lblCloseRefPrice = New DevExpress.XtraEditors.LabelControl()
        Me.lblListRefPrice = New DevExpress.XtraEditors.LabelControl()
        Me.CalcCloseRefPrice = New DevExpress.XtraEditors.CalcEdit()
        Me.CalcListRefPrice = New DevExpress.XtraEditors.CalcEdit()
        Me.cmbFI = New FendarenControls.FendarenLookUpEdit()
        Me.lblCurrencyPair = New DevExpress.XtraEditors.LabelControl()
        Me.lblMaturityDate = New DevExpress.XtraEditors.LabelControl()
        Me.lblTotalFV = New DevExpress.XtraEditors.LabelControl()
        Me.lblSettleDate = New DevExpress.XtraEditors.LabelControl()
        Me.cmbCurrPair = New FendarenControls.FendarenLookUpEdit()
        Me.dtpMaturityDate = New DevExpress.XtraEditors.DateEdit()
        Me.pcExRate = New DevExpress.XtraEditors.PanelControl()
        Me.lblExRateBnk = New DevExpress.XtraEditors.LabelControl()
        Me.CalcExRateBnk = New DevExpress.XtraEditors.CalcEdit()
        Me.lblSettledCurr = New DevExpress.XtraEditors.LabelControl()
        Me.lblCounterParty = New DevExpress.XtraEditors.LabelControl()
        Me.cmbHedgeCurr = New DevExpress.XtraEditors.ComboBoxEdit()
        Me.CalcTotalAmt = New DevExpress.XtraEditors.CalcEdit()
        Me.dtpSpotDate = New DevExpress.XtraEditors.DateEdit()
        Me.dtpTradeDate = New DevExpress.XtraEditors.DateEdit()
        Me.lblHedgeCurr = New DevExpress.XtraEditors.LabelControl()
        Me.dvpFwd = New DevExpress.XtraEditors.DXErrorProvider.DXValidationProvider(Me.components)
        Me.dvpFwdWS = New DevExpress.XtraEditors.DXErrorProvider.DXValidationProvider(Me.components)
        Me.dvpFwdClose = New DevExpress.XtraEditors.DXErrorProvider.DXValidationProvider(Me.components)
        Me.dvpFwdWSClose = New DevExpress.XtraEditors.DXErrorProvider.DXValidationProvider(Me.components)
        Me.GvCloseRefPrice = New DevExpress.XtraGrid.Columns.GridColumn()
        CType(Me.GcCcyFwd, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.GcCcyFwd.SuspendLayout()
        Me.XtraScrollableControl1.SuspendLayout()
        CType(Me.GridControl1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.GridView1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.cmbRepresentative, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.cmbFundCode, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.CalcFaceValue, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.CalcSettledAmt, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.CalcFwdPointClient, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.RepositoryItemDateEdit1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.RepositoryItemDateEdit1.CalendarTimeProperties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.RepositoryItemDateEdit2, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.RepositoryItemDateEdit2.CalendarTimeProperties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.RepositoryItemDateEdit3, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.RepositoryItemDateEdit3.CalendarTimeProperties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.RepositoryItemDateEdit4, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.RepositoryItemDateEdit4.CalendarTimeProperties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.cmbCurrencyPair, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.cmbCounterParty, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.riCurrencyPair, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PanelControl5, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.PanelControl5.SuspendLayout()
        CType(Me.txtTrnCode.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtTotalRow.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PanelControl1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.PanelControl1.SuspendLayout()
        CType(Me.grpUploadErrorList, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.grpUploadErrorList.SuspendLayout()
        CType(Me.ListBoxExcelUpload, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.gcRelatedInfo, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.gcRelatedInfo.SuspendLayout()
        CType(Me.pcRelatedInfo, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.pcRelatedInfo.SuspendLayout()
        CType(Me.txtValCode.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PanelControl7, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.PanelControl7.SuspendLayout()
        CType(Me.chkValCode.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtRefNo.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtHedgeTagKey.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.pcTreasuryDealer, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.pcTreasuryDealer.SuspendLayout()
        CType(Me.txtTreasuryDealer.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtGroupID.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtDealer.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PanelControl3, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.PanelControl3.SuspendLayout()
        CType(Me.txtCshCP.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtCurr.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtCurr1.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtCurr2.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.gcOrderInfo, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.gcOrderInfo.SuspendLayout()
        CType(Me.dtpFixingDate.Properties.CalendarTimeProperties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.dtpFixingDate.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.pcSettledAmt, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.pcSettledAmt.SuspendLayout()
        CType(Me.CalcSettleAmt.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.pcFwdPt, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.pcFwdPt.SuspendLayout()
        CType(Me.CalcFwdPointBnk.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.cmbSettledCurr.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.gcReferencePrice, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.gcReferencePrice.SuspendLayout()
        CType(Me.pcListWSPrice, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.pcListWSPrice.SuspendLayout()
        CType(Me.CalcListWSPrice.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.pcListRefPrice, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.pcListRefPrice.SuspendLayout()
        CType(Me.CalcCloseRefPrice.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.CalcListRefPrice.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.cmbFI.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.cmbCurrPair.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.dtpMaturityDate.Properties.CalendarTimeProperties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.dtpMaturityDate.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.pcExRate, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.pcExRate.SuspendLayout()
        CType(Me.CalcExRateBnk.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.cmbHedgeCurr.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.CalcTotalAmt.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.dtpSpotDate.Properties.CalendarTimeProperties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.dtpSpotDate.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.dtpTradeDate.Properties.CalendarTimeProperties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.dtpTradeDate.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.dvpFwd, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.dvpFwdWS, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.dvpFwdClose, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.dvpFwdWSClose, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'GvVeto
        '
        Me.GvVeto.AppearanceHeader.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.GvVeto.AppearanceHeader.Options.UseFont = True
        Me.GvVeto.Caption = "GvVeto"
        Me.GvVeto.FieldName = "Veto"
        Me.GvVeto.MinWidth = 34
        Me.GvVeto.Name = "GvVeto"
        Me.GvVeto.OptionsColumn.AllowEdit = False
        Me.GvVeto.OptionsColumn.ReadOnly = True
        Me.GvVeto.Width = 129
        '
        'GvVetoErr
        '
        Me.GvVetoErr.AppearanceHeader.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.GvVetoErr.AppearanceHeader.Options.UseFont = True
        Me.GvVetoErr.Caption = "GvVetoErr"
        Me.GvVetoErr.FieldName = "VetoErr"
        Me.GvVetoErr.MinWidth = 34
        Me.GvVetoErr.Name = "GvVetoErr"
        Me.GvVetoErr.OptionsColumn.AllowEdit = False
        Me.GvVetoErr.OptionsColumn.ReadOnly = True
        Me.GvVetoErr.Visible = True
        Me.GvVetoErr.VisibleIndex = 21
        Me.GvVetoErr.Width = 129
        '
        'GcCcyFwd
        '
        Me.GcCcyFwd.AppearanceCaption.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.GcCcyFwd.AppearanceCaption.Options.UseFont = True
        Me.GcCcyFwd.Controls.Add(Me.XtraScrollableControl1)
        Me.GcCcyFwd.Dock = System.Windows.Forms.DockStyle.Fill
        Me.GcCcyFwd.Location = New System.Drawing.Point(0, 0)
        Me.GcCcyFwd.Margin = New System.Windows.Forms.Padding(5, 3, 5, 3)
        Me.GcCcyFwd.Name = "GcCcyFwd"
        Me.GcCcyFwd.Size = New System.Drawing.Size(2631, 1397)
        Me.GcCcyFwd.TabIndex = 0
        Me.GcCcyFwd.Text = "GcCcyFwd"
        '
        'XtraScrollableControl1
        '
        Me.XtraScrollableControl1.Controls.Add(Me.GridControl1)
        Me.XtraScrollableControl1.Controls.Add(Me.PanelControl5)
        Me.XtraScrollableControl1.Controls.Add(Me.PanelControl1)
        Me.XtraScrollableControl1.Dock = System.Windows.Forms.DockStyle.Fill
        Me.XtraScrollableControl1.Location = New System.Drawing.Point(3, 45)
        Me.XtraScrollableControl1.Margin = New System.Windows.Forms.Padding(5, 3, 5, 3)
        Me.XtraScrollableControl1.Name = "XtraScrollableControl1"
        Me.XtraScrollableControl1.Size = New System.Drawing.Size(2625, 1349)
        Me.XtraScrollableControl1.TabIndex = 0
        '
        'GridControl1
        '
        Me.GridControl1.Dock = System.Windows.Forms.DockStyle.Fill
        Me.GridControl1.EmbeddedNavigator.Margin = New System.Windows.Forms.Padding(5, 3, 5, 3)
        Me.GridControl1.Location = New System.Drawing.Point(0, 633)
        Me.GridControl1.MainView = Me.GridView1
        Me.GridControl1.Margin = New System.Windows.Forms.Padding(5, 3, 5, 3)
        Me.GridControl1.Name = "GridControl1"
        Me.GridControl1.RepositoryItems.AddRange(New DevExpress.XtraEditors.Repository.RepositoryItem() {Me.cmbRepresentative, Me.cmbFundCode, Me.CalcFaceValue, Me.CalcFwdPointClient, Me.CalcSettledAmt, Me.cmbCounterParty, Me.RepositoryItemDateEdit1, Me.RepositoryItemDateEdit2, Me.RepositoryItemDateEdit3, Me.cmbCurrencyPair, Me.riCurrencyPair, Me.RepositoryItemDateEdit4})
        Me.GridControl1.Size = New System.Drawing.Size(2625, 716)
        Me.GridControl1.TabIndex = 14
        Me.GridControl1.ViewCollection.AddRange(New DevExpress.XtraGrid.Views.Base.BaseView() {Me.GridView1})
        '
        'GridView1
        '
        Me.GridView1.Columns.AddRange(New DevExpress.XtraGrid.Columns.GridColumn() {Me.GvPCM, Me.GvFund, Me.GvFaceValue, Me.GvSettledAmt, Me.GvProfit, Me.GvRemarks, Me.GvClientRegion, Me.GvClientType, Me.GvInstructionID, Me.GvGrpID, Me.GvCurOrdID, Me.GvClientRefPrice, Me.GvCloseRefPrice, Me.GvMasterID, Me.GvTrnCode, Me.GvTradeDate, Me.GvSettleDate, Me.GvMaturityDate, Me.GvFixingDate, Me.GvCurrencyPair, Me.GvHedgeCurr, Me.GvSettledCurr, Me.GvStockCode, Me.GvCounterParty, Me.GvForwardPrice, Me.GvHoldingLeft, Me.GvVeto, Me.GvVetoErr, Me.GvValCode, Me.GvRefNo})
        Me.GridView1.DetailHeight = 547
        Me.GridView1.FixedLineWidth = 3
        GridFormatRule1.Column = Me.GvVeto
        GridFormatRule1.ColumnApplyTo = Me.GvVetoErr
        GridFormatRule1.Name = "Format0"
        FormatConditionRuleValue1.Appearance.BackColor = System.Drawing.Color.Red
        FormatConditionRuleValue1.Appearance.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        FormatConditionRuleValue1.Appearance.ForeColor = System.Drawing.Color.Black
        FormatConditionRuleValue1.Appearance.Options.UseBackColor = True
        FormatConditionRuleValue1.Appearance.Options.UseFont = True
        FormatConditionRuleValue1.Appearance.Options.UseForeColor = True
        FormatConditionRuleValue1.Condition = DevExpress.XtraEditors.FormatCondition.Equal
        FormatConditionRuleValue1.Value1 = False
        GridFormatRule1.Rule = FormatConditionRuleValue1
        Me.GridView1.FormatRules.Add(GridFormatRule1)
        Me.GridView1.GridControl = Me.GridControl1
        Me.GridView1.HorzScrollVisibility = DevExpress.XtraGrid.Views.Base.ScrollVisibility.Always
        Me.GridView1.Name = "GridView1"
        Me.GridView1.NewItemRowText = "Press Insert button to insert new row"
        Me.GridView1.OptionsBehavior.ImmediateUpdateRowPosition = False
        Me.GridView1.OptionsCustomization.AllowColumnMoving = False
        Me.GridView1.OptionsSelection.EnableAppearanceFocusedRow = False
        Me.GridView1.OptionsView.ColumnAutoWidth = False
        Me.GridView1.OptionsView.ShowFooter = True
        Me.GridView1.OptionsView.ShowGroupPanel = False
        Me.GridView1.VertScrollVisibility = DevExpress.XtraGrid.Views.Base.ScrollVisibility.Always
        '
        'GvPCM
        '
        Me.GvPCM.AppearanceCell.BackColor = System.Drawing.Color.LightGoldenrodYellow
        Me.GvPCM.AppearanceCell.Options.UseBackColor = True
        Me.GvPCM.AppearanceHeader.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.GvPCM.AppearanceHeader.Options.UseFont = True
        Me.GvPCM.Caption = "GvPCM"
        Me.GvPCM.ColumnEdit = Me.cmbRepresentative
        Me.GvPCM.FieldName = "qRepresentativeID"
        Me.GvPCM.MinWidth = 171
        Me.GvPCM.Name = "GvPCM"
        Me.GvPCM.Visible = True
        Me.GvPCM.VisibleIndex = 0
        Me.GvPCM.Width = 171
        '
        'cmbRepresentative
        '
        Me.cmbRepresentative.AutoHeight = False
        Me.cmbRepresentative.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.cmbRepresentative.Name = "cmbRepresentative"
        Me.cmbRepresentative.NullText = ""
        '
        'GvFund
        '
        Me.GvFund.AppearanceCell.BackColor = System.Drawing.Color.LightGoldenrodYellow
        Me.GvFund.AppearanceCell.Options.UseBackColor = True
        Me.GvFund.AppearanceHeader.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.GvFund.AppearanceHeader.Options.UseFont = True
        Me.GvFund.Caption = "GvFund"
        Me.GvFund.ColumnEdit = Me.cmbFundCode
        Me.GvFund.FieldName = "qFundCode"
        Me.GvFund.MinWidth = 171
        Me.GvFund.Name = "GvFund"
        Me.GvFund.Visible = True
        Me.GvFund.VisibleIndex = 10
        Me.GvFund.Width = 171
        '
        'cmbFundCode
        '
        Me.cmbFundCode.AutoHeight = False
        Me.cmbFundCode.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.cmbFundCode.Name = "cmbFundCode"
        Me.cmbFundCode.NullText = ""
        '
        'GvFaceValue
        '
        Me.GvFaceValue.AppearanceCell.BackColor = System.Drawing.Color.LightGoldenrodYellow
        Me.GvFaceValue.AppearanceCell.Options.UseBackColor = True
        Me.GvFaceValue.AppearanceHeader.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.GvFaceValue.AppearanceHeader.Options.UseFont = True
        Me.GvFaceValue.Caption = "GvFaceValue"
        Me.GvFaceValue.ColumnEdit = Me.CalcFaceValue
        Me.GvFaceValue.DisplayFormat.FormatString = "#,##0.00;(#,##0.00);-"
        Me.GvFaceValue.DisplayFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.GvFaceValue.FieldName = "DEV_FaceValue"
        Me.GvFaceValue.MinWidth = 206
        Me.GvFaceValue.Name = "GvFaceValue"
        Me.GvFaceValue.Summary.AddRange(New DevExpress.XtraGrid.GridSummaryItem() {New DevExpress.XtraGrid.GridColumnSummaryItem(DevExpress.Data.SummaryItemType.Sum, "DEV_FaceValue", "Total={0:n}")})
        Me.GvFaceValue.Visible = True
        Me.GvFaceValue.VisibleIndex = 13
        Me.GvFaceValue.Width = 206
        '
        'CalcFaceValue
        '
        Me.CalcFaceValue.AutoHeight = False
        Me.CalcFaceValue.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.CalcFaceValue.Name = "CalcFaceValue"
        '
        'GvSettledAmt
        '
        Me.GvSettledAmt.AppearanceHeader.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.GvSettledAmt.AppearanceHeader.Options.UseFont = True
        Me.GvSettledAmt.Caption = "GvSettledAmt"
        Me.GvSettledAmt.ColumnEdit = Me.CalcSettledAmt
        Me.GvSettledAmt.DisplayFormat.FormatString = "#,##0.00;(#,##0.00);-"
        Me.GvSettledAmt.DisplayFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.GvSettledAmt.FieldName = "SettledAmt"
        Me.GvSettledAmt.MinWidth = 206
        Me.GvSettledAmt.Name = "GvSettledAmt"
        Me.GvSettledAmt.Summary.AddRange(New DevExpress.XtraGrid.GridSummaryItem() {New DevExpress.XtraGrid.GridColumnSummaryItem(DevExpress.Data.SummaryItemType.Sum, "SettledAmt", "Total = {0:n}")})
        Me.GvSettledAmt.Visible = True
        Me.GvSettledAmt.VisibleIndex = 14
        Me.GvSettledAmt.Width = 206
        '
        'CalcSettledAmt
        '
        Me.CalcSettledAmt.AutoHeight = False
        Me.CalcSettledAmt.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.CalcSettledAmt.Name = "CalcSettledAmt"
        '
        'GvProfit
        '
        Me.GvProfit.AppearanceHeader.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.GvProfit.AppearanceHeader.Options.UseFont = True
        Me.GvProfit.Caption = "GvProfit"
        Me.GvProfit.DisplayFormat.FormatString = "#,##0.00;(#,##0.00);-"
        Me.GvProfit.DisplayFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.GvProfit.FieldName = "WSProfit"
        Me.GvProfit.MinWidth = 206
        Me.GvProfit.Name = "GvProfit"
        Me.GvProfit.OptionsColumn.ReadOnly = True
        Me.GvProfit.Summary.AddRange(New DevExpress.XtraGrid.GridSummaryItem() {New DevExpress.XtraGrid.GridColumnSummaryItem(DevExpress.Data.SummaryItemType.Sum, "WSProfit", "{0:n}")})
        Me.GvProfit.Visible = True
        Me.GvProfit.VisibleIndex = 15
        Me.GvProfit.Width = 206
        '
        'GvRemarks
        '
        Me.GvRemarks.AppearanceHeader.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.GvRemarks.AppearanceHeader.Options.UseFont = True
        Me.GvRemarks.Caption = "GvRemarks"
        Me.GvRemarks.FieldName = "Remarks"
        Me.GvRemarks.MinWidth = 171
        Me.GvRemarks.Name = "GvRemarks"
        Me.GvRemarks.Visible = True
        Me.GvRemarks.VisibleIndex = 16
        Me.GvRemarks.Width = 171
        '
        'GvClientRegion
        '
        Me.GvClientRegion.AppearanceHeader.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.GvClientRegion.AppearanceHeader.Options.UseFont = True
        Me.GvClientRegion.Caption = "GvClientRegion"
        Me.GvClientRegion.FieldName = "ClientRegion"
        Me.GvClientRegion.MinWidth = 34
        Me.GvClientRegion.Name = "GvClientRegion"
        Me.GvClientRegion.OptionsColumn.ReadOnly = True
        Me.GvClientRegion.Visible = True
        Me.GvClientRegion.VisibleIndex = 17
        Me.GvClientRegion.Width = 201
        '
        'GvClientType
        '
        Me.GvClientType.AppearanceHeader.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.GvClientType.AppearanceHeader.Options.UseFont = True
        Me.GvClientType.Caption = "GvClientType"
        Me.GvClientType.FieldName = "ClientType"
        Me.GvClientType.MinWidth = 34
        Me.GvClientType.Name = "GvClientType"
        Me.GvClientType.OptionsColumn.ReadOnly = True
        Me.GvClientType.Visible = True
        Me.GvClientType.VisibleIndex = 18
        Me.GvClientType.Width = 180
        '
        'GvInstructionID
        '
        Me.GvInstructionID.Caption = "GvInstructionID"
        Me.GvInstructionID.FieldName = "qInstructionID"
        Me.GvInstructionID.MinWidth = 34
        Me.GvInstructionID.Name = "GvInstructionID"
        Me.GvInstructionID.OptionsColumn.AllowEdit = False
        Me.GvInstructionID.OptionsColumn.ReadOnly = True
        Me.GvInstructionID.Width = 154
        '
        'GvGrpID
        '
        Me.GvGrpID.Caption = "GvGrpID"
        Me.GvGrpID.FieldName = "qGroupID"
        Me.GvGrpID.MinWidth = 34
        Me.GvGrpID.Name = "GvGrpID"
        Me.GvGrpID.OptionsColumn.ReadOnly = True
        Me.GvGrpID.Width = 129
        '
        'GvCurOrdID
        '
        Me.GvCurOrdID.Caption = "GvCurOrdID"
        Me.GvCurOrdID.FieldName = "qCurTrnID"
        Me.GvCurOrdID.MinWidth = 34
        Me.GvCurOrdID.Name = "GvCurOrdID"
        Me.GvCurOrdID.OptionsColumn.ReadOnly = True
        Me.GvCurOrdID.Width = 129
        '
        'GvClientRefPrice
        '
        Me.GvClientRefPrice.AppearanceCell.BackColor = System.Drawing.Color.LightGoldenrodYellow
        Me.GvClientRefPrice.AppearanceCell.Options.UseBackColor = True
        Me.GvClientRefPrice.AppearanceHeader.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.GvClientRefPrice.AppearanceHeader.Options.UseFont = True
        Me.GvClientRefPrice.Caption = "GvClientRefPrice"
        Me.GvClientRefPrice.ColumnEdit = Me.CalcFwdPointClient
        Me.GvClientRefPrice.DisplayFormat.FormatString = "#,##0.000000;(#,##0.000000);-"
        Me.GvClientRefPrice.DisplayFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.GvClientRefPrice.FieldName = "fRefPrice"
        Me.GvClientRefPrice.MinWidth = 206
        Me.GvClientRefPrice.Name = "GvClientRefPrice"
        Me.GvClientRefPrice.Visible = True
        Me.GvClientRefPrice.VisibleIndex = 11
        Me.GvClientRefPrice.Width = 214
        '
        'CalcFwdPointClient
        '
        Me.CalcFwdPointClient.AutoHeight = False
        Me.CalcFwdPointClient.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.CalcFwdPointClient.Name = "CalcFwdPointClient"
        '
        'GvMasterID
        '
        Me.GvMasterID.AppearanceCell.BackColor = System.Drawing.Color.White
        Me.GvMasterID.AppearanceCell.Options.UseBackColor = True
        Me.GvMasterID.AppearanceHeader.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.GvMasterID.AppearanceHeader.Options.UseFont = True
        Me.GvMasterID.Caption = "GvMasterID"
        Me.GvMasterID.FieldName = "qMasterID"
        Me.GvMasterID.MinWidth = 34
        Me.GvMasterID.Name = "GvMasterID"
        Me.GvMasterID.OptionsColumn.ReadOnly = True
        Me.GvMasterID.Visible = True
        Me.GvMasterID.VisibleIndex = 20
        Me.GvMasterID.Width = 156
        '
        'GvTrnCode
        '
        Me.GvTrnCode.AppearanceCell.BackColor = System.Drawing.Color.LightGoldenrodYellow
        Me.GvTrnCode.AppearanceCell.Options.UseBackColor = True
        Me.GvTrnCode.AppearanceHeader.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.GvTrnCode.AppearanceHeader.Options.UseFont = True
        Me.GvTrnCode.Caption = "GvTrnCode"
        Me.GvTrnCode.FieldName = "qTrnCode"
        Me.GvTrnCode.MinWidth = 34
        Me.GvTrnCode.Name = "GvTrnCode"
        Me.GvTrnCode.OptionsColumn.ReadOnly = True
        Me.GvTrnCode.Visible = True
        Me.GvTrnCode.VisibleIndex = 1
        Me.GvTrnCode.Width = 137
        '
        'GvTradeDate
        '
        Me.GvTradeDate.AppearanceCell.BackColor = System.Drawing.Color.LightGoldenrodYellow
        Me.GvTradeDate.AppearanceCell.Options.UseBackColor = True
        Me.GvTradeDate.AppearanceHeader.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.GvTradeDate.AppearanceHeader.Options.UseFont = True
        Me.GvTradeDate.Caption = "GvTradeDate"
        Me.GvTradeDate.ColumnEdit = Me.RepositoryItemDateEdit1
        Me.GvTradeDate.FieldName = "TradeDate"
        Me.GvTradeDate.MinWidth = 34
        Me.GvTradeDate.Name = "GvTradeDate"
        Me.GvTradeDate.Visible = True
        Me.GvTradeDate.VisibleIndex = 2
        Me.GvTradeDate.Width = 173
        '
        'RepositoryItemDateEdit1
        '
        Me.RepositoryItemDateEdit1.AutoHeight = False
        Me.RepositoryItemDateEdit1.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.RepositoryItemDateEdit1.CalendarTimeProperties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.RepositoryItemDateEdit1.Name = "RepositoryItemDateEdit1"
        '
        'GvSettleDate
        '
        Me.GvSettleDate.AppearanceCell.BackColor = System.Drawing.Color.LightGoldenrodYellow
        Me.GvSettleDate.AppearanceCell.Options.UseBackColor = True
        Me.GvSettleDate.AppearanceHeader.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.GvSettleDate.AppearanceHeader.Options.UseFont = True
        Me.GvSettleDate.Caption = "GvSettleDate"
        Me.GvSettleDate.ColumnEdit = Me.RepositoryItemDateEdit2
        Me.GvSettleDate.FieldName = "SettleDate"
        Me.GvSettleDate.MinWidth = 34
        Me.GvSettleDate.Name = "GvSettleDate"
        Me.GvSettleDate.Visible = True
        Me.GvSettleDate.VisibleIndex = 3
        Me.GvSettleDate.Width = 209
        '
        'RepositoryItemDateEdit2
        '
        Me.RepositoryItemDateEdit2.AutoHeight = False
        Me.RepositoryItemDateEdit2.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.RepositoryItemDateEdit2.CalendarTimeProperties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.RepositoryItemDateEdit2.Name = "RepositoryItemDateEdit2"
        '
        'GvMaturityDate
        '
        Me.GvMaturityDate.AppearanceCell.BackColor = System.Drawing.Color.LightGoldenrodYellow
        Me.GvMaturityDate.AppearanceCell.Options.UseBackColor = True
        Me.GvMaturityDate.AppearanceHeader.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.GvMaturityDate.AppearanceHeader.Options.UseFont = True
        Me.GvMaturityDate.Caption = "GvMaturityDate"
        Me.GvMaturityDate.ColumnEdit = Me.RepositoryItemDateEdit3
        Me.GvMaturityDate.FieldName = "MaturityDate"
        Me.GvMaturityDate.MinWidth = 34
        Me.GvMaturityDate.Name = "GvMaturityDate"
        Me.GvMaturityDate.Visible = True
        Me.GvMaturityDate.VisibleIndex = 4
        Me.GvMaturityDate.Width = 201
        '
        'RepositoryItemDateEdit3
        '
        Me.RepositoryItemDateEdit3.AutoHeight = False
        Me.RepositoryItemDateEdit3.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.RepositoryItemDateEdit3.CalendarTimeProperties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.RepositoryItemDateEdit3.Name = "RepositoryItemDateEdit3"
        '
        'GvFixingDate
        '
        Me.GvFixingDate.AppearanceCell.BackColor = System.Drawing.Color.LightGoldenrodYellow
        Me.GvFixingDate.AppearanceCell.Options.UseBackColor = True
        Me.GvFixingDate.AppearanceHeader.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.GvFixingDate.AppearanceHeader.Options.UseFont = True
        Me.GvFixingDate.Caption = "GvFixingDate"
        Me.GvFixingDate.ColumnEdit = Me.RepositoryItemDateEdit4
        Me.GvFixingDate.FieldName = "FixingDate"
        Me.GvFixingDate.MinWidth = 34
        Me.GvFixingDate.Name = "GvFixingDate"
        Me.GvFixingDate.Visible = True
        Me.GvFixingDate.VisibleIndex = 5
        Me.GvFixingDate.Width = 129
        '
        'RepositoryItemDateEdit4
        '
        Me.RepositoryItemDateEdit4.AutoHeight = False
        Me.RepositoryItemDateEdit4.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.RepositoryItemDateEdit4.CalendarTimeProperties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.RepositoryItemDateEdit4.Name = "RepositoryItemDateEdit4"
        '
        'GvCurrencyPair
        '
        Me.GvCurrencyPair.AppearanceCell.BackColor = System.Drawing.Color.LightGoldenrodYellow
        Me.GvCurrencyPair.AppearanceCell.Options.UseBackColor = True
        Me.GvCurrencyPair.AppearanceHeader.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.GvCurrencyPair.AppearanceHeader.Options.UseFont = True
        Me.GvCurrencyPair.Caption = "GvCurrencyPair"
        Me.GvCurrencyPair.ColumnEdit = Me.cmbCurrencyPair
        Me.GvCurrencyPair.FieldName = "CurrencyPair"
        Me.GvCurrencyPair.MinWidth = 34
        Me.GvCurrencyPair.Name = "GvCurrencyPair"
        Me.GvCurrencyPair.Visible = True
        Me.GvCurrencyPair.VisibleIndex = 7
        Me.GvCurrencyPair.Width = 219
        '
        'cmbCurrencyPair
        '
        Me.cmbCurrencyPair.AutoHeight = False
        Me.cmbCurrencyPair.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.cmbCurrencyPair.Name = "cmbCurrencyPair"
        Me.cmbCurrencyPair.NullText = ""
        '
        'GvHedgeCurr
        '
        Me.GvHedgeCurr.AppearanceCell.BackColor = System.Drawing.Color.LightGoldenrodYellow
        Me.GvHedgeCurr.AppearanceCell.Options.UseBackColor = True
        Me.GvHedgeCurr.AppearanceHeader.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.GvHedgeCurr.AppearanceHeader.Options.UseFont = True
        Me.GvHedgeCurr.Caption = "GvHedgeCurr"
        Me.GvHedgeCurr.FieldName = "HedgeCurrency"
        Me.GvHedgeCurr.MinWidth = 34
        Me.GvHedgeCurr.Name = "GvHedgeCurr"
        Me.GvHedgeCurr.Visible = True
        Me.GvHedgeCurr.VisibleIndex = 8
        Me.GvHedgeCurr.Width = 211
        '
        'GvSettledCurr
        '
        Me.GvSettledCurr.AppearanceCell.BackColor = System.Drawing.Color.LightGoldenrodYellow
        Me.GvSettledCurr.AppearanceCell.Options.UseBackColor = True
        Me.GvSettledCurr.AppearanceHeader.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.GvSettledCurr.AppearanceHeader.Options.UseFont = True
        Me.GvSettledCurr.Caption = "GvSettledCurr"
        Me.GvSettledCurr.FieldName = "SettledCurrency"
        Me.GvSettledCurr.MinWidth = 34
        Me.GvSettledCurr.Name = "GvSettledCurr"
        Me.GvSettledCurr.OptionsColumn.ReadOnly = True
        Me.GvSettledCurr.Visible = True
        Me.GvSettledCurr.VisibleIndex = 9
        Me.GvSettledCurr.Width = 202
        '
        'GvStockCode
        '
        Me.GvStockCode.AppearanceHeader.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.GvStockCode.AppearanceHeader.Options.UseFont = True
        Me.GvStockCode.Caption = "GvStockCode"
        Me.GvStockCode.FieldName = "qStockCode"
        Me.GvStockCode.MinWidth = 34
        Me.GvStockCode.Name = "GvStockCode"
        Me.GvStockCode.OptionsColumn.ReadOnly = True
        Me.GvStockCode.Visible = True
        Me.GvStockCode.VisibleIndex = 19
        Me.GvStockCode.Width = 175
        '
        'GvCounterParty
        '
        Me.GvCounterParty.AppearanceCell.BackColor = System.Drawing.Color.LightGoldenrodYellow
        Me.GvCounterParty.AppearanceCell.Options.UseBackColor = True
        Me.GvCounterParty.AppearanceHeader.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.GvCounterParty.AppearanceHeader.Options.UseFont = True
        Me.GvCounterParty.Caption = "GvCounterParty"
        Me.GvCounterParty.ColumnEdit = Me.cmbCounterParty
        Me.GvCounterParty.FieldName = "qCPCode"
        Me.GvCounterParty.MinWidth = 34
        Me.GvCounterParty.Name = "GvCounterParty"
        Me.GvCounterParty.Visible = True
        Me.GvCounterParty.VisibleIndex = 6
        Me.GvCounterParty.Width = 206
        '
        'cmbCounterParty
        '
        Me.cmbCounterParty.AutoHeight = False
        Me.cmbCounterParty.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.cmbCounterParty.Name = "cmbCounterParty"
        Me.cmbCounterParty.NullText = ""
        '
        'GvForwardPrice
        '
        Me.GvForwardPrice.AppearanceCell.BackColor = System.Drawing.Color.LightGoldenrodYellow
        Me.GvForwardPrice.AppearanceCell.Options.UseBackColor = True
        Me.GvForwardPrice.AppearanceHeader.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.GvForwardPrice.AppearanceHeader.Options.UseFont = True
        Me.GvForwardPrice.Caption = "GvForwardPrice"
        Me.GvForwardPrice.ColumnEdit = Me.CalcFwdPointClient
        Me.GvForwardPrice.DisplayFormat.FormatString = "#,##0.000000;(#,##0.000000);-"
        Me.GvForwardPrice.DisplayFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.GvForwardPrice.FieldName = "ForwardPrice"
        Me.GvForwardPrice.MinWidth = 34
        Me.GvForwardPrice.Name = "GvForwardPrice"
        Me.GvForwardPrice.Visible = True
        Me.GvForwardPrice.VisibleIndex = 12
        Me.GvForwardPrice.Width = 206
        '
        'GvHoldingLeft
        '
        Me.GvHoldingLeft.Caption = "GvHoldingLeft"
        Me.GvHoldingLeft.DisplayFormat.FormatString = "#,##0.00;(#,##0.00);-"
        Me.GvHoldingLeft.DisplayFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.GvHoldingLeft.FieldName = "HoldingLeft"
        Me.GvHoldingLeft.MinWidth = 34
        Me.GvHoldingLeft.Name = "GvHoldingLeft"
        Me.GvHoldingLeft.OptionsColumn.AllowSort = DevExpress.Utils.DefaultBoolean.[False]
        Me.GvHoldingLeft.OptionsColumn.ReadOnly = True
        Me.GvHoldingLeft.Width = 129
        '
        'GvValCode
        '
        Me.GvValCode.AppearanceHeader.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold)
        Me.GvValCode.AppearanceHeader.Options.UseFont = True
        Me.GvValCode.Caption = "GvValCode"
        Me.GvValCode.FieldName = "ValCode"
        Me.GvValCode.MinWidth = 43
        Me.GvValCode.Name = "GvValCode"
        Me.GvValCode.Visible = True
        Me.GvValCode.VisibleIndex = 22
        Me.GvValCode.Width = 161
        '
        'GvRefNo
        '
        Me.GvRefNo.AppearanceHeader.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold)
        Me.GvRefNo.AppearanceHeader.Options.UseFont = True
        Me.GvRefNo.Caption = "GvRefNo"
        Me.GvRefNo.FieldName = "ReferenceNo"
        Me.GvRefNo.MinWidth = 43
        Me.GvRefNo.Name = "GvRefNo"
        Me.GvRefNo.Visible = True
        Me.GvRefNo.VisibleIndex = 23
        Me.GvRefNo.Width = 161
        '
        'riCurrencyPair
        '
        Me.riCurrencyPair.AutoHeight = False
        Me.riCurrencyPair.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.riCurrencyPair.Name = "riCurrencyPair"
        '
        'PanelControl5
        '
        Me.PanelControl5.Controls.Add(Me.btnRefresh)
        Me.PanelControl5.Controls.Add(Me.txtTrnCode)
        Me.PanelControl5.Controls.Add(Me.lblTrnCode)
        Me.PanelControl5.Controls.Add(Me.lblFwdFV)
        Me.PanelControl5.Controls.Add(Me.lblTotalRow)
        Me.PanelControl5.Controls.Add(Me.txtTotalRow)
        Me.PanelControl5.Controls.Add(Me.btnImport)
        Me.PanelControl5.Controls.Add(Me.lblText)
        Me.PanelControl5.Controls.Add(Me.btnListHolding)
        Me.PanelControl5.Controls.Add(Me.btnList)
        Me.PanelControl5.Controls.Add(Me.btnSave)
        Me.PanelControl5.Controls.Add(Me.btnClear)
        Me.PanelControl5.Dock = System.Windows.Forms.DockStyle.Top
        Me.PanelControl5.Location = New System.Drawing.Point(0, 489)
        Me.PanelControl5.Margin = New System.Windows.Forms.Padding(5, 3, 5, 3)
        Me.PanelControl5.Name = "PanelControl5"
        Me.PanelControl5.Size = New System.Drawing.Size(2625, 144)
        Me.PanelControl5.TabIndex = 1
        '
        'btnRefresh
        '
        Me.btnRefresh.Dock = System.Windows.Forms.DockStyle.Right
        Me.btnRefresh.ImageOptions.Image = My.Resources.Resources.Fendaren_Refresh_S
        Me.btnRefresh.ImageOptions.Location = DevExpress.XtraEditors.ImageLocation.MiddleLeft
        Me.btnRefresh.Location = New System.Drawing.Point(1971, 3)
        Me.btnRefresh.Margin = New System.Windows.Forms.Padding(5, 3, 5, 3)
        Me.btnRefresh.Name = "btnRefresh"
        Me.btnRefresh.Size = New System.Drawing.Size(98, 138)
        Me.btnRefresh.TabIndex = 27
        '
        'txtTrnCode
        '
        Me.txtTrnCode.Enabled = False
        Me.txtTrnCode.Location = New System.Drawing.Point(617, 73)
        Me.txtTrnCode.Margin = New System.Windows.Forms.Padding(5, 6, 5, 6)
        Me.txtTrnCode.Name = "txtTrnCode"
        Me.txtTrnCode.Properties.Appearance.BackColor = System.Drawing.Color.Transparent
        Me.txtTrnCode.Properties.Appearance.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtTrnCode.Properties.Appearance.ForeColor = System.Drawing.Color.Blue
        Me.txtTrnCode.Properties.Appearance.Options.UseBackColor = True
        Me.txtTrnCode.Properties.Appearance.Options.UseFont = True
        Me.txtTrnCode.Properties.Appearance.Options.UseForeColor = True
        Me.txtTrnCode.Properties.BorderStyle = DevExpress.XtraEditors.Controls.BorderStyles.NoBorder
        Me.txtTrnCode.Properties.ReadOnly = True
        Me.txtTrnCode.Size = New System.Drawing.Size(159, 38)
        Me.txtTrnCode.TabIndex = 26
        '
        'lblTrnCode
        '
        Me.lblTrnCode.Appearance.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblTrnCode.Appearance.ForeColor = System.Drawing.Color.Blue
        Me.lblTrnCode.Appearance.Options.UseFont = True
        Me.lblTrnCode.Appearance.Options.UseForeColor = True
        Me.lblTrnCode.Location = New System.Drawing.Point(401, 77)
        Me.lblTrnCode.Margin = New System.Windows.Forms.Padding(5, 6, 5, 6)
        Me.lblTrnCode.Name = "lblTrnCode"
        Me.lblTrnCode.Size = New System.Drawing.Size(121, 27)
        Me.lblTrnCode.TabIndex = 25
        Me.lblTrnCode.Text = "lblTrnCode"
        '
        'lblFwdFV
        '
        Me.lblFwdFV.Appearance.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblFwdFV.Appearance.ForeColor = System.Drawing.Color.Red
        Me.lblFwdFV.Appearance.Options.UseFont = True
        Me.lblFwdFV.Appearance.Options.UseForeColor = True
        Me.lblFwdFV.Location = New System.Drawing.Point(795, 28)
        Me.lblFwdFV.Margin = New System.Windows.Forms.Padding(5, 6, 5, 6)
        Me.lblFwdFV.Name = "lblFwdFV"
        Me.lblFwdFV.Size = New System.Drawing.Size(104, 27)
        Me.lblFwdFV.TabIndex = 24
        Me.lblFwdFV.Text = "lblFwdFV"
        '
        'lblTotalRow
        '
        Me.lblTotalRow.Location = New System.Drawing.Point(401, 28)
        Me.lblTotalRow.Name = "lblTotalRow"
        Me.lblTotalRow.Size = New System.Drawing.Size(108, 25)
        Me.lblTotalRow.TabIndex = 23
        Me.lblTotalRow.Text = "lblTotalRow"
        '
        'txtTotalRow
        '
        Me.txtTotalRow.Enabled = False
        Me.txtTotalRow.Location = New System.Drawing.Point(581, 25)
        Me.txtTotalRow.Name = "txtTotalRow"
        Me.txtTotalRow.Properties.Appearance.BackColor = System.Drawing.Color.Transparent
        Me.txtTotalRow.Properties.Appearance.Options.UseBackColor = True
        Me.txtTotalRow.Properties.BorderStyle = DevExpress.XtraEditors.Controls.BorderStyles.NoBorder
        Me.txtTotalRow.Size = New System.Drawing.Size(101, 36)
        Me.txtTotalRow.TabIndex = 22
        '
        'btnImport
        '
        Me.btnImport.Dock = System.Windows.Forms.DockStyle.Right
        Me.btnImport.ImageOptions.Image = My.Resources.Resources.Download
        Me.btnImport.ImageOptions.Location = DevExpress.XtraEditors.ImageLocation.TopCenter
        Me.btnImport.Location = New System.Drawing.Point(2069, 3)
        Me.btnImport.Margin = New System.Windows.Forms.Padding(5, 3, 5, 3)
        Me.btnImport.Name = "btnImport"
        Me.btnImport.Size = New System.Drawing.Size(183, 138)
        Me.btnImport.TabIndex = 21
        Me.btnImport.Text = "btnImport"
        '
        'lblText
        '
        Me.lblText.Location = New System.Drawing.Point(802, 77)
        Me.lblText.Margin = New System.Windows.Forms.Padding(5, 3, 5, 3)
        Me.lblText.Name = "lblText"
        Me.lblText.Size = New System.Drawing.Size(62, 25)
        Me.lblText.TabIndex = 20
        Me.lblText.Text = "lblText"
        '
        'btnListHolding
        '
        Me.btnListHolding.Dock = System.Windows.Forms.DockStyle.Left
        Me.btnListHolding.ImageOptions.Image = My.Resources.Resources.List
        Me.btnListHolding.ImageOptions.Location = DevExpress.XtraEditors.ImageLocation.TopCenter
        Me.btnListHolding.Location = New System.Drawing.Point(188, 3)
        Me.btnListHolding.Margin = New System.Windows.Forms.Padding(5, 3, 5, 3)
        Me.btnListHolding.Name = "btnListHolding"
        Me.btnListHolding.Size = New System.Drawing.Size(185, 138)
        Me.btnListHolding.TabIndex = 20
        Me.btnListHolding.Text = "btnListHolding"
        '
        'btnList
        '
        Me.btnList.Dock = System.Windows.Forms.DockStyle.Left
        Me.btnList.ImageOptions.Image = My.Resources.Resources.Search
        Me.btnList.ImageOptions.Location = DevExpress.XtraEditors.ImageLocation.TopCenter
        Me.btnList.Location = New System.Drawing.Point(3, 3)
        Me.btnList.Margin = New System.Windows.Forms.Padding(5, 3, 5, 3)
        Me.btnList.Name = "btnList"
        Me.btnList.Size = New System.Drawing.Size(185, 138)
        Me.btnList.TabIndex = 19
        Me.btnList.Text = "btnList"
        '
        'btnSave
        '
        Me.btnSave.Dock = System.Windows.Forms.DockStyle.Right
        Me.btnSave.ImageOptions.Image = My.Resources.Resources.Save
        Me.btnSave.ImageOptions.Location = DevExpress.XtraEditors.ImageLocation.TopCenter
        Me.btnSave.Location = New System.Drawing.Point(2252, 3)
        Me.btnSave.Margin = New System.Windows.Forms.Padding(5, 3, 5, 3)
        Me.btnSave.Name = "btnSave"
        Me.btnSave.Size = New System.Drawing.Size(185, 138)
        Me.btnSave.TabIndex = 15
        Me.btnSave.Text = "btnSave"
        '
        'btnClear
        '
        Me.btnClear.Dock = System.Windows.Forms.DockStyle.Right
        Me.btnClear.ImageOptions.Image = My.Resources.Resources.Fendaren_Clear
        Me.btnClear.ImageOptions.Location = DevExpress.XtraEditors.ImageLocation.TopCenter
        Me.btnClear.Location = New System.Drawing.Point(2437, 3)
        Me.btnClear.Margin = New System.Windows.Forms.Padding(5, 3, 5, 3)
        Me.btnClear.Name = "btnClear"
        Me.btnClear.Size = New System.Drawing.Size(185, 138)
        Me.btnClear.TabIndex = 16
        Me.btnClear.Text = "btnClear"
        '
        'PanelControl1
        '
        Me.PanelControl1.BorderStyle = DevExpress.XtraEditors.Controls.BorderStyles.NoBorder
        Me.PanelControl1.Controls.Add(Me.grpUploadErrorList)
        Me.PanelControl1.Controls.Add(Me.gcRelatedInfo)
        Me.PanelControl1.Controls.Add(Me.gcOrderInfo)
        Me.PanelControl1.Dock = System.Windows.Forms.DockStyle.Top
        Me.PanelControl1.Location = New System.Drawing.Point(0, 0)
        Me.PanelControl1.Margin = New System.Windows.Forms.Padding(5, 3, 5, 3)
        Me.PanelControl1.Name = "PanelControl1"
        Me.PanelControl1.Size = New System.Drawing.Size(2625, 489)
        Me.PanelControl1.TabIndex = 0
        '
        'grpUploadErrorList
        '
        Me.grpUploadErrorList.AppearanceCaption.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.grpUploadErrorList.AppearanceCaption.Options.UseFont = True
        Me.grpUploadErrorList.Controls.Add(Me.ListBoxExcelUpload)
        Me.grpUploadErrorList.Dock = System.Windows.Forms.DockStyle.Right
        Me.grpUploadErrorList.Location = New System.Drawing.Point(2032, 0)
        Me.grpUploadErrorList.Name = "grpUploadErrorList"
        Me.grpUploadErrorList.Size = New System.Drawing.Size(593, 489)
        Me.grpUploadErrorList.TabIndex = 22
        Me.grpUploadErrorList.Text = "grpUploadErrorList"
        '
        'ListBoxExcelUpload
        '
        Me.ListBoxExcelUpload.Cursor = System.Windows.Forms.Cursors.Default
        Me.ListBoxExcelUpload.HorizontalScrollbar = True
        Me.ListBoxExcelUpload.Location = New System.Drawing.Point(5, 42)
        Me.ListBoxExcelUpload.Name = "ListBoxExcelUpload"
        Me.ListBoxExcelUpload.Size = New System.Drawing.Size(579, 342)
        Me.ListBoxExcelUpload.TabIndex = 1333280
        '
        'gcRelatedInfo
        '
        Me.gcRelatedInfo.AppearanceCaption.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.gcRelatedInfo.AppearanceCaption.Options.UseFont = True
        Me.gcRelatedInfo.Controls.Add(Me.pcRelatedInfo)
        Me.gcRelatedInfo.Dock = System.Windows.Forms.DockStyle.Fill
        Me.gcRelatedInfo.Location = New System.Drawing.Point(1269, 0)
        Me.gcRelatedInfo.Margin = New System.Windows.Forms.Padding(5, 3, 5, 3)
        Me.gcRelatedInfo.Name = "gcRelatedInfo"
        Me.gcRelatedInfo.Size = New System.Drawing.Size(1356, 489)
        Me.gcRelatedInfo.TabIndex = 13336985
        Me.gcRelatedInfo.Text = "gcRelatedInfo"
        '
        'pcRelatedInfo
        '
        Me.pcRelatedInfo.BorderStyle = DevExpress.XtraEditors.Controls.BorderStyles.NoBorder
        Me.pcRelatedInfo.Controls.Add(Me.txtValCode)
        Me.pcRelatedInfo.Controls.Add(Me.PanelControl7)
        Me.pcRelatedInfo.Controls.Add(Me.lblValCode)
        Me.pcRelatedInfo.Controls.Add(Me.PanelControl3)
        Me.pcRelatedInfo.Location = New System.Drawing.Point(5, 41)
        Me.pcRelatedInfo.Margin = New System.Windows.Forms.Padding(5, 3, 5, 3)
        Me.pcRelatedInfo.Name = "pcRelatedInfo"
        Me.pcRelatedInfo.Size = New System.Drawing.Size(746, 442)
        Me.pcRelatedInfo.TabIndex = 1333279
        '
        'txtValCode
        '
        Me.txtValCode.Location = New System.Drawing.Point(207, 362)
        Me.txtValCode.Margin = New System.Windows.Forms.Padding(5, 3, 5, 3)
        Me.txtValCode.Name = "txtValCode"
        Me.txtValCode.Properties.Appearance.BackColor = System.Drawing.Color.White
        Me.txtValCode.Properties.Appearance.Options.UseBackColor = True
        Me.txtValCode.Size = New System.Drawing.Size(471, 40)
        Me.txtValCode.TabIndex = 19
        '
        'PanelControl7
        '
        Me.PanelControl7.Controls.Add(Me.chkValCode)
        Me.PanelControl7.Controls.Add(Me.txtRefNo)
        Me.PanelControl7.Controls.Add(Me.lblRefNo)
        Me.PanelControl7.Controls.Add(Me.txtHedgeTagKey)
        Me.PanelControl7.Controls.Add(Me.lblHedgeTagKey)
        Me.PanelControl7.Controls.Add(Me.pcTreasuryDealer)
        Me.PanelControl7.Controls.Add(Me.txtGroupID)
        Me.PanelControl7.Controls.Add(Me.lblDealNo)
        Me.PanelControl7.Controls.Add(Me.txtDealer)
        Me.PanelControl7.Controls.Add(Me.lblDealer)
        Me.PanelControl7.Location = New System.Drawing.Point(10, 17)
        Me.PanelControl7.Margin = New System.Windows.Forms.Padding(5, 3, 5, 3)
        Me.PanelControl7.Name = "PanelControl7"
        Me.PanelControl7.Size = New System.Drawing.Size(723, 248)
        Me.PanelControl7.TabIndex = 53
        '
        'chkValCode
        '
        Me.chkValCode.Location = New System.Drawing.Point(482, 145)
        Me.chkValCode.Margin = New System.Windows.Forms.Padding(5)
        Me.chkValCode.Name = "chkValCode"
        Me.chkValCode.Properties.Caption = "chkValCode"
        Me.chkValCode.Size = New System.Drawing.Size(233, 36)
        Me.chkValCode.TabIndex = 1333227
        '
        'txtRefNo
        '
        Me.txtRefNo.Location = New System.Drawing.Point(197, 145)
        Me.txtRefNo.Margin = New System.Windows.Forms.Padding(5, 3, 5, 3)
        Me.txtRefNo.Name = "txtRefNo"
        Me.txtRefNo.Size = New System.Drawing.Size(273, 40)
        Me.txtRefNo.TabIndex = 17
        '
        'lblRefNo
        '
        Me.lblRefNo.Location = New System.Drawing.Point(10, 150)
        Me.lblRefNo.Margin = New System.Windows.Forms.Padding(5, 3, 5, 3)
        Me.lblRefNo.Name = "lblRefNo"
        Me.lblRefNo.Size = New System.Drawing.Size(78, 25)
        Me.lblRefNo.TabIndex = 1333226
        Me.lblRefNo.Text = "lblRefNo"
        '
        'txtHedgeTagKey
        '
        Me.txtHedgeTagKey.Location = New System.Drawing.Point(197, 102)
        Me.txtHedgeTagKey.Margin = New System.Windows.Forms.Padding(5, 3, 5, 3)
        Me.txtHedgeTagKey.Name = "txtHedgeTagKey"
        Me.txtHedgeTagKey.Size = New System.Drawing.Size(273, 40)
        Me.txtHedgeTagKey.TabIndex = 16
        '
        'lblHedgeTagKey
        '
        Me.lblHedgeTagKey.Location = New System.Drawing.Point(10, 108)
        Me.lblHedgeTagKey.Margin = New System.Windows.Forms.Padding(5, 3, 5, 3)
        Me.lblHedgeTagKey.Name = "lblHedgeTagKey"
        Me.lblHedgeTagKey.Size = New System.Drawing.Size(150, 25)
        Me.lblHedgeTagKey.TabIndex = 1333224
        Me.lblHedgeTagKey.Text = "lblHedgeTagKey"
        '
        'pcTreasuryDealer
        '
        Me.pcTreasuryDealer.BorderStyle = DevExpress.XtraEditors.Controls.BorderStyles.NoBorder
        Me.pcTreasuryDealer.Controls.Add(Me.txtTreasuryDealer)
        Me.pcTreasuryDealer.Controls.Add(Me.lblTreasuryDealer)
        Me.pcTreasuryDealer.Location = New System.Drawing.Point(2, 186)
        Me.pcTreasuryDealer.Margin = New System.Windows.Forms.Padding(5, 3, 5, 3)
        Me.pcTreasuryDealer.Name = "pcTreasuryDealer"
        Me.pcTreasuryDealer.Size = New System.Drawing.Size(501, 52)
        Me.pcTreasuryDealer.TabIndex = 13334
        '
        'txtTreasuryDealer
        '
        Me.txtTreasuryDealer.Location = New System.Drawing.Point(195, 6)
        Me.txtTreasuryDealer.Margin = New System.Windows.Forms.Padding(5, 3, 5, 3)
        Me.txtTreasuryDealer.Name = "txtTreasuryDealer"
        Me.txtTreasuryDealer.Size = New System.Drawing.Size(273, 40)
        Me.txtTreasuryDealer.TabIndex = 18
        '
        'lblTreasuryDealer
        '
        Me.lblTreasuryDealer.Location = New System.Drawing.Point(9, 11)
        Me.lblTreasuryDealer.Margin = New System.Windows.Forms.Padding(5, 3, 5, 3)
        Me.lblTreasuryDealer.Name = "lblTreasuryDealer"
        Me.lblTreasuryDealer.Size = New System.Drawing.Size(163, 25)
        Me.lblTreasuryDealer.TabIndex = 1333225
        Me.lblTreasuryDealer.Text = "lblTreasuryDealer"
        '
        'txtGroupID
        '
        Me.txtGroupID.Location = New System.Drawing.Point(197, 59)
        Me.txtGroupID.Margin = New System.Windows.Forms.Padding(5, 3, 5, 3)
        Me.txtGroupID.Name = "txtGroupID"
        Me.txtGroupID.Properties.ReadOnly = True
        Me.txtGroupID.Size = New System.Drawing.Size(273, 40)
        Me.txtGroupID.TabIndex = 1333223
        '
        'lblDealNo
        '
        Me.lblDealNo.Location = New System.Drawing.Point(10, 67)
        Me.lblDealNo.Margin = New System.Windows.Forms.Padding(5, 3, 5, 3)
        Me.lblDealNo.Name = "lblDealNo"
        Me.lblDealNo.Size = New System.Drawing.Size(88, 25)
        Me.lblDealNo.TabIndex = 1333222
        Me.lblDealNo.Text = "lblDealNo"
        '
        'txtDealer
        '
        Me.txtDealer.Location = New System.Drawing.Point(197, 17)
        Me.txtDealer.Margin = New System.Windows.Forms.Padding(5, 3, 5, 3)
        Me.txtDealer.Name = "txtDealer"
        Me.txtDealer.Properties.ReadOnly = True
        Me.txtDealer.Size = New System.Drawing.Size(269, 40)
        Me.txtDealer.TabIndex = 204
        '
        'lblDealer
        '
        Me.lblDealer.Location = New System.Drawing.Point(10, 23)
        Me.lblDealer.Margin = New System.Windows.Forms.Padding(5, 3, 5, 3)
        Me.lblDealer.Name = "lblDealer"
        Me.lblDealer.Size = New System.Drawing.Size(82, 25)
        Me.lblDealer.TabIndex = 203
        Me.lblDealer.Text = "lblDealer"
        '
        'lblValCode
        '
        Me.lblValCode.Location = New System.Drawing.Point(21, 367)
        Me.lblValCode.Margin = New System.Windows.Forms.Padding(5, 3, 5, 3)
        Me.lblValCode.Name = "lblValCode"
        Me.lblValCode.Size = New System.Drawing.Size(98, 25)
        Me.lblValCode.TabIndex = 1333229
        Me.lblValCode.Text = "lblValCode"
        '
        'PanelControl3
        '
        Me.PanelControl3.Controls.Add(Me.txtCshCP)
        Me.PanelControl3.Controls.Add(Me.txtCurr)
        Me.PanelControl3.Controls.Add(Me.txtCurr1)
        Me.PanelControl3.Controls.Add(Me.lblStockCode)
        Me.PanelControl3.Controls.Add(Me.txtCurr2)
        Me.PanelControl3.Controls.Add(Me.Label3)
        Me.PanelControl3.Controls.Add(Me.Label1)
        Me.PanelControl3.Controls.Add(Me.Label2)
        Me.PanelControl3.Location = New System.Drawing.Point(10, 277)
        Me.PanelControl3.Margin = New System.Windows.Forms.Padding(5, 3, 5, 3)
        Me.PanelControl3.Name = "PanelControl3"
        Me.PanelControl3.Size = New System.Drawing.Size(732, 61)
        Me.PanelControl3.TabIndex = 13333
        '
        'txtCshCP
        '
        Me.txtCshCP.Enabled = False
        Me.txtCshCP.Location = New System.Drawing.Point(504, 11)
        Me.txtCshCP.Margin = New System.Windows.Forms.Padding(5, 3, 5, 3)
        Me.txtCshCP.Name = "txtCshCP"
        Me.txtCshCP.Size = New System.Drawing.Size(219, 40)
        Me.txtCshCP.TabIndex = 133204
        '
        'txtCurr
        '
        Me.txtCurr.Enabled = False
        Me.txtCurr.Location = New System.Drawing.Point(147, 11)
        Me.txtCurr.Margin = New System.Windows.Forms.Padding(5, 3, 5, 3)
        Me.txtCurr.Name = "txtCurr"
        Me.txtCurr.Size = New System.Drawing.Size(77, 40)
        Me.txtCurr.TabIndex = 133204
        '
        'txtCurr1
        '
        Me.txtCurr1.Enabled = False
        Me.txtCurr1.Location = New System.Drawing.Point(273, 11)
        Me.txtCurr1.Margin = New System.Windows.Forms.Padding(5, 3, 5, 3)
        Me.txtCurr1.Name = "txtCurr1"
        Me.txtCurr1.Size = New System.Drawing.Size(77, 40)
        Me.txtCurr1.TabIndex = 133205
        '
        'lblStockCode
        '
        Me.lblStockCode.Location = New System.Drawing.Point(9, 17)
        Me.lblStockCode.Margin = New System.Windows.Forms.Padding(5, 3, 5, 3)
        Me.lblStockCode.Name = "lblStockCode"
        Me.lblStockCode.Size = New System.Drawing.Size(119, 25)
        Me.lblStockCode.TabIndex = 107
        Me.lblStockCode.Text = "lblStockCode"
        '
        'txtCurr2
        '
        Me.txtCurr2.Enabled = False
        Me.txtCurr2.Location = New System.Drawing.Point(387, 11)
        Me.txtCurr2.Margin = New System.Windows.Forms.Padding(5, 3, 5, 3)
        Me.txtCurr2.Name = "txtCurr2"
        Me.txtCurr2.Size = New System.Drawing.Size(77, 40)
        Me.txtCurr2.TabIndex = 133206
        '
        'Label3
        '
        Me.Label3.BackColor = System.Drawing.SystemColors.Control
        Me.Label3.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label3.Location = New System.Drawing.Point(235, 12)
        Me.Label3.Margin = New System.Windows.Forms.Padding(5, 0, 5, 0)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(39, 34)
        Me.Label3.TabIndex = 110
        Me.Label3.Text = "*"
        Me.Label3.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label1
        '
        Me.Label1.BackColor = System.Drawing.SystemColors.Control
        Me.Label1.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label1.Location = New System.Drawing.Point(358, 14)
        Me.Label1.Margin = New System.Windows.Forms.Padding(5, 0, 5, 0)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(27, 31)
        Me.Label1.TabIndex = 108
        Me.Label1.Text = "*"
        Me.Label1.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label2
        '
        Me.Label2.BackColor = System.Drawing.SystemColors.Control
        Me.Label2.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label2.Location = New System.Drawing.Point(470, 17)
        Me.Label2.Margin = New System.Windows.Forms.Padding(5, 0, 5, 0)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(33, 28)
        Me.Label2.TabIndex = 109
        Me.Label2.Text = "*"
        Me.Label2.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'gcOrderInfo
        '
        Me.gcOrderInfo.AppearanceCaption.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.gcOrderInfo.AppearanceCaption.Options.UseFont = True
        Me.gcOrderInfo.Controls.Add(Me.lblFixingDate)
        Me.gcOrderInfo.Controls.Add(Me.dtpFixingDate)
        Me.gcOrderInfo.Controls.Add(Me.LblTradeDate)
        Me.gcOrderInfo.Controls.Add(Me.pcSettledAmt)
        Me.gcOrderInfo.Controls.Add(Me.pcFwdPt)
        Me.gcOrderInfo.Controls.Add(Me.cmbSettledCurr)
        Me.gcOrderInfo.Controls.Add(Me.gcReferencePrice)
        Me.gcOrderInfo.Controls.Add(Me.cmbFI)
        Me.gcOrderInfo.Controls.Add(Me.lblCurrencyPair)
        Me.gcOrderInfo.Controls.Add(Me.lblMaturityDate)
        Me.gcOrderInfo.Controls.Add(Me.lblTotalFV)
        Me.gcOrderInfo.Controls.Add(Me.lblSettleDate)
        Me.gcOrderInfo.Controls.Add(Me.cmbCurrPair)
        Me.gcOrderInfo.Controls.Add(Me.dtpMaturityDate)
        Me.gcOrderInfo.Controls.Add(Me.pcExRate)
        Me.gcOrderInfo.Controls.Add(Me.lblSettledCurr)
        Me.gcOrderInfo.Controls.Add(Me.lblCounterParty)
        Me.gcOrderInfo.Controls.Add(Me.cmbHedgeCurr)
        Me.gcOrderInfo.Controls.Add(Me.CalcTotalAmt)
        Me.gcOrderInfo.Controls.Add(Me.dtpSpotDate)
        Me.gcOrderInfo.Controls.Add(Me.dtpTradeDate)
        Me.gcOrderInfo.Controls.Add(Me.lblHedgeCurr)
        Me.gcOrderInfo.Dock = System.Windows.Forms.DockStyle.Left
        Me.gcOrderInfo.Location = New System.Drawing.Point(0, 0)
        Me.gcOrderInfo.Margin = New System.Windows.Forms.Padding(5, 3, 5, 3)
        Me.gcOrderInfo.Name = "gcOrderInfo"
        Me.gcOrderInfo.Size = New System.Drawing.Size(1269, 489)
        Me.gcOrderInfo.TabIndex = 1333236
        Me.gcOrderInfo.Text = "gcOrderInfo"
        '
        'lblFixingDate
        '
        Me.lblFixingDate.Location = New System.Drawing.Point(27, 166)
        Me.lblFixingDate.Margin = New System.Windows.Forms.Padding(5, 3, 5, 3)
        Me.lblFixingDate.Name = "lblFixingDate"
        Me.lblFixingDate.Size = New System.Drawing.Size(120, 25)
        Me.lblFixingDate.TabIndex = 1333279
        Me.lblFixingDate.Text = "lblFixingDate"
        '
        'dtpFixingDate
        '
        Me.dtpFixingDate.EditValue = Nothing
        Me.dtpFixingDate.Location = New System.Drawing.Point(252, 161)
        Me.dtpFixingDate.Margin = New System.Windows.Forms.Padding(5, 3, 5, 3)
        Me.dtpFixingDate.Name = "dtpFixingDate"
        Me.dtpFixingDate.Properties.Appearance.BackColor = System.Drawing.Color.LightGoldenrodYellow
        Me.dtpFixingDate.Properties.Appearance.Options.UseBackColor = True
        Me.dtpFixingDate.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.dtpFixingDate.Properties.CalendarTimeProperties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.dtpFixingDate.Size = New System.Drawing.Size(353, 40)
        Me.dtpFixingDate.TabIndex = 3
        ConditionValidationRule7.ConditionOperator = DevExpress.XtraEditors.DXErrorProvider.ConditionOperator.IsNotBlank
        ConditionValidationRule7.ErrorText = "This value is not valid"
        Me.dvpFwdWS.SetValidationRule(Me.dtpFixingDate, ConditionValidationRule7)
        ConditionValidationRule8.ConditionOperator = DevExpress.XtraEditors.DXErrorProvider.ConditionOperator.IsNotBlank
        ConditionValidationRule8.ErrorText = "This value is not valid"
        Me.dvpFwd.SetValidationRule(Me.dtpFixingDate, ConditionValidationRule8)
        '
        'LblTradeDate
        '
        Me.LblTradeDate.Location = New System.Drawing.Point(27, 50)
        Me.LblTradeDate.Margin = New System.Windows.Forms.Padding(5, 3, 5, 3)
        Me.LblTradeDate.Name = "LblTradeDate"
        Me.LblTradeDate.Size = New System.Drawing.Size(124, 25)
        Me.LblTradeDate.TabIndex = 200
        Me.LblTradeDate.Text = "LblTradeDate"
        '
        'pcSettledAmt
        '
        Me.pcSettledAmt.BorderStyle = DevExpress.XtraEditors.Controls.BorderStyles.NoBorder
        Me.pcSettledAmt.Controls.Add(Me.lblSettledAmt)
        Me.pcSettledAmt.Controls.Add(Me.CalcSettleAmt)
        Me.pcSettledAmt.Location = New System.Drawing.Point(634, 356)
        Me.pcSettledAmt.Margin = New System.Windows.Forms.Padding(5, 3, 5, 3)
        Me.pcSettledAmt.Name = "pcSettledAmt"
        Me.pcSettledAmt.Size = New System.Drawing.Size(622, 48)
        Me.pcSettledAmt.TabIndex = 12
        '
        'lblSettledAmt
        '
        Me.lblSettledAmt.Location = New System.Drawing.Point(14, 11)
        Me.lblSettledAmt.Margin = New System.Windows.Forms.Padding(5, 3, 5, 3)
        Me.lblSettledAmt.Name = "lblSettledAmt"
        Me.lblSettledAmt.Size = New System.Drawing.Size(125, 25)
        Me.lblSettledAmt.TabIndex = 1333265
        Me.lblSettledAmt.Text = "lblSettledAmt"
        '
        'CalcSettleAmt
        '
        Me.CalcSettleAmt.Location = New System.Drawing.Point(245, 3)
        Me.CalcSettleAmt.Margin = New System.Windows.Forms.Padding(5, 3, 5, 3)
        Me.CalcSettleAmt.Name = "CalcSettleAmt"
        Me.CalcSettleAmt.Properties.Appearance.BackColor = System.Drawing.Color.White
        Me.CalcSettleAmt.Properties.Appearance.Options.UseBackColor = True
        Me.CalcSettleAmt.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.CalcSettleAmt.Properties.DisplayFormat.FormatString = "##,###,##0;[Red](##,###,##0)"
        Me.CalcSettleAmt.Properties.DisplayFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.CalcSettleAmt.Properties.Mask.EditMask = "n2"
        Me.CalcSettleAmt.Properties.Mask.UseMaskAsDisplayFormat = True
        Me.CalcSettleAmt.Size = New System.Drawing.Size(357, 40)
        Me.CalcSettleAmt.TabIndex = 13
        ConditionValidationRule10.ConditionOperator = DevExpress.XtraEditors.DXErrorProvider.ConditionOperator.Greater
        ConditionValidationRule10.ErrorText = "This value is not valid"
        ConditionValidationRule10.Value1 = New Decimal(New Integer() {0, 0, 0, 0})
        Me.dvpFwdWSClose.SetValidationRule(Me.CalcSettleAmt, ConditionValidationRule10)
        '
        'pcFwdPt
        '
        Me.pcFwdPt.Appearance.BackColor = System.Drawing.Color.Transparent
        Me.pcFwdPt.Appearance.Options.UseBackColor = True
        Me.pcFwdPt.BorderStyle = DevExpress.XtraEditors.Controls.BorderStyles.NoBorder
        Me.pcFwdPt.Controls.Add(Me.CalcFwdPointBnk)
        Me.pcFwdPt.Controls.Add(Me.lblFwdPointBnk)
        Me.pcFwdPt.Location = New System.Drawing.Point(9, 356)
        Me.pcFwdPt.Margin = New System.Windows.Forms.Padding(5, 3, 5, 3)
        Me.pcFwdPt.Name = "pcFwdPt"
        Me.pcFwdPt.Size = New System.Drawing.Size(615, 47)
        Me.pcFwdPt.TabIndex = 7
        '
        'CalcFwdPointBnk
        '
        Me.CalcFwdPointBnk.Location = New System.Drawing.Point(243, 3)
        Me.CalcFwdPointBnk.Margin = New System.Windows.Forms.Padding(5, 3, 5, 3)
        Me.CalcFwdPointBnk.Name = "CalcFwdPointBnk"
        Me.CalcFwdPointBnk.Properties.Appearance.BackColor = System.Drawing.Color.LightGoldenrodYellow
        Me.CalcFwdPointBnk.Properties.Appearance.Options.UseBackColor = True
        Me.CalcFwdPointBnk.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.CalcFwdPointBnk.Properties.DisplayFormat.FormatString = "#,##0.000000;(#,##0.000000)"
        Me.CalcFwdPointBnk.Properties.DisplayFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.CalcFwdPointBnk.Properties.Mask.EditMask = "n8"
        Me.CalcFwdPointBnk.Size = New System.Drawing.Size(353, 40)
        Me.CalcFwdPointBnk.TabIndex = 8
        '
        'lblFwdPointBnk
        '
        Me.lblFwdPointBnk.Location = New System.Drawing.Point(21, 11)
        Me.lblFwdPointBnk.Margin = New System.Windows.Forms.Padding(5, 3, 5, 3)
        Me.lblFwdPointBnk.Name = "lblFwdPointBnk"
        Me.lblFwdPointBnk.Size = New System.Drawing.Size(144, 25)
        Me.lblFwdPointBnk.TabIndex = 133213
        Me.lblFwdPointBnk.Text = "lblFwdPointBnk"
        '
        'cmbSettledCurr
        '
        Me.cmbSettledCurr.Location = New System.Drawing.Point(879, 278)
        Me.cmbSettledCurr.Margin = New System.Windows.Forms.Padding(5, 3, 5, 3)
        Me.cmbSettledCurr.Name = "cmbSettledCurr"
        Me.cmbSettledCurr.Properties.Appearance.BackColor = System.Drawing.Color.White
        Me.cmbSettledCurr.Properties.Appearance.Options.UseBackColor = True
        Me.cmbSettledCurr.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.cmbSettledCurr.Properties.ReadOnly = True
        Me.cmbSettledCurr.Size = New System.Drawing.Size(219, 40)
        Me.cmbSettledCurr.TabIndex = 7
        '
        'gcReferencePrice
        '
        Me.gcReferencePrice.AppearanceCaption.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.gcReferencePrice.AppearanceCaption.Options.UseFont = True
        Me.gcReferencePrice.Controls.Add(Me.pcListWSPrice)
        Me.gcReferencePrice.Controls.Add(Me.pcListRefPrice)
        Me.gcReferencePrice.Location = New System.Drawing.Point(636, 0)
        Me.gcReferencePrice.Margin = New System.Windows.Forms.Padding(5, 3, 5, 3)
        Me.gcReferencePrice.Name = "gcReferencePrice"
        Me.gcReferencePrice.Size = New System.Drawing.Size(626, 201)
        Me.gcReferencePrice.TabIndex = 1333274
        Me.gcReferencePrice.Text = "gcReferencePrice"
        '
        'pcListWSPrice
        '
        Me.pcListWSPrice.BorderStyle = DevExpress.XtraEditors.Controls.BorderStyles.NoBorder
        Me.pcListWSPrice.Controls.Add(Me.lblListWSPrice)
        Me.pcListWSPrice.Controls.Add(Me.CalcListWSPrice)
        Me.pcListWSPrice.Location = New System.Drawing.Point(10, 50)
        Me.pcListWSPrice.Margin = New System.Windows.Forms.Padding(5, 3, 5, 3)
        Me.pcListWSPrice.Name = "pcListWSPrice"
        Me.pcListWSPrice.Size = New System.Drawing.Size(610, 47)
        Me.pcListWSPrice.TabIndex = 13332658
        '
        'lblListWSPrice
        '
        Me.lblListWSPrice.Location = New System.Drawing.Point(10, 11)
        Me.lblListWSPrice.Margin = New System.Windows.Forms.Padding(5, 3, 5, 3)
        Me.lblListWSPrice.Name = "lblListWSPrice"
        Me.lblListWSPrice.Size = New System.Drawing.Size(130, 25)
        Me.lblListWSPrice.TabIndex = 1333266
        Me.lblListWSPrice.Text = "lblListWSPrice"
        '
        'CalcListWSPrice
        '
        Me.CalcListWSPrice.Location = New System.Drawing.Point(243, 3)
        Me.CalcListWSPrice.Margin = New System.Windows.Forms.Padding(5, 3, 5, 3)
        Me.CalcListWSPrice.Name = "CalcListWSPrice"
        Me.CalcListWSPrice.Properties.Appearance.BackColor = System.Drawing.Color.LightGoldenrodYellow
        Me.CalcListWSPrice.Properties.Appearance.Options.UseBackColor = True
        Me.CalcListWSPrice.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.CalcListWSPrice.Properties.DisplayFormat.FormatString = "#,####0.000000;(#,####0.000000)"
        Me.CalcListWSPrice.Properties.DisplayFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.CalcListWSPrice.Properties.Mask.EditMask = "n8"
        Me.CalcListWSPrice.Size = New System.Drawing.Size(350, 40)
        Me.CalcListWSPrice.TabIndex = 14
        ConditionValidationRule12.ConditionOperator = DevExpress.XtraEditors.DXErrorProvider.ConditionOperator.Greater
        ConditionValidationRule12.ErrorText = "This value is not valid"
        ConditionValidationRule12.Value1 = New Decimal(New Integer() {0, 0, 0, 0})
        Me.dvpFwdWS.SetValidationRule(Me.CalcListWSPrice, ConditionValidationRule12)
        '
        'pcListRefPrice
        '
        Me.pcListRefPrice.BorderStyle = DevExpress.XtraEditors.Controls.BorderStyles.NoBorder
        Me.pcListRefPrice.Controls.Add(Me.lblCloseRefPrice)
        Me.pcListRefPrice.Controls.Add(Me.lblListRefPrice)
        Me.pcListRefPrice.Controls.Add(Me.CalcCloseRefPrice)
        Me.pcListRefPrice.Controls.Add(Me.CalcListRefPrice)
        Me.pcListRefPrice.Location = New System.Drawing.Point(10, 98)
        Me.pcListRefPrice.Margin = New System.Windows.Forms.Padding(5, 3, 5, 3)
        Me.pcListRefPrice.Name = "pcListRefPrice"
        Me.pcListRefPrice.Size = New System.Drawing.Size(610, 93)
        Me.pcListRefPrice.TabIndex = 13332657
        '
        'lblCloseRefPrice
        '
        Me.lblCloseRefPrice.Location = New System.Drawing.Point(10, 56)
        Me.lblCloseRefPrice.Margin = New System.Windows.Forms.Padding(5, 3, 5, 3)
        Me.lblCloseRefPrice.Name = "lblCloseRefPrice"
        Me.lblCloseRefPrice.Size = New System.Drawing.Size(148, 25)
        Me.lblCloseRefPrice.TabIndex = 1333266
        Me.lblCloseRefPrice.Text = "lblCloseRefPrice"
        '
        'lblListRefPrice
        '
        Me.lblListRefPrice.Location = New System.Drawing.Point(10, 11)
        Me.lblListRefPrice.Margin = New System.Windows.Forms.Padding(5, 3, 5, 3)
        Me.lblListRefPrice.Name = "lblListRefPrice"
        Me.lblListRefPrice.Size = New System.Drawing.Size(130, 25)
        Me.lblListRefPrice.TabIndex = 1333266
        Me.lblListRefPrice.Text = "lblListRefPrice"
        '
        'CalcCloseRefPrice
        '
        Me.CalcCloseRefPrice.Location = New System.Drawing.Point(243, 49)
        Me.CalcCloseRefPrice.Margin = New System.Windows.Forms.Padding(5, 3, 5, 3)
        Me.CalcCloseRefPrice.Name = "CalcCloseRefPrice"
        Me.CalcCloseRefPrice.Properties.Appearance.BackColor = System.Drawing.Color.LightGoldenrodYellow
        Me.CalcCloseRefPrice.Properties.Appearance.Options.UseBackColor = True
        Me.CalcCloseRefPrice.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.CalcCloseRefPrice.Properties.DisplayFormat.FormatString = "#,####0.000000;(#,####0.000000)"
        Me.CalcCloseRefPrice.Properties.DisplayFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.CalcCloseRefPrice.Properties.Mask.EditMask = "n8"
        Me.CalcCloseRefPrice.Size = New System.Drawing.Size(350, 40)
        Me.CalcCloseRefPrice.TabIndex = 15
        ConditionValidationRule14.ConditionOperator = DevExpress.XtraEditors.DXErrorProvider.ConditionOperator.Greater
        ConditionValidationRule14.ErrorText = "This value is not valid"
        ConditionValidationRule14.Value1 = 0R
        Me.dvpFwdClose.SetValidationRule(Me.CalcCloseRefPrice, ConditionValidationRule14)
        '
        'CalcListRefPrice
        '
        Me.CalcListRefPrice.Location = New System.Drawing.Point(243, 3)
        Me.CalcListRefPrice.Margin = New System.Windows.Forms.Padding(5, 3, 5, 3)
        Me.CalcListRefPrice.Name = "CalcListRefPrice"
        Me.CalcListRefPrice.Properties.Appearance.BackColor = System.Drawing.Color.LightGoldenrodYellow
        Me.CalcListRefPrice.Properties.Appearance.Options.UseBackColor = True
        Me.CalcListRefPrice.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.CalcListRefPrice.Properties.DisplayFormat.FormatString = "#,####0.000000;(#,####0.000000)"
        Me.CalcListRefPrice.Properties.DisplayFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.CalcListRefPrice.Properties.Mask.EditMask = "n8"
        Me.CalcListRefPrice.Size = New System.Drawing.Size(350, 40)
        Me.CalcListRefPrice.TabIndex = 15
        ConditionValidationRule15.ConditionOperator = DevExpress.XtraEditors.DXErrorProvider.ConditionOperator.Greater
        ConditionValidationRule15.ErrorText = "This value is not valid"
        ConditionValidationRule15.Value1 = New Decimal(New Integer() {0, 0, 0, 0})
        Me.dvpFwd.SetValidationRule(Me.CalcListRefPrice, ConditionValidationRule15)
        '
        'cmbFI
        '
        Me.cmbFI.Location = New System.Drawing.Point(252, 200)
        Me.cmbFI.Margin = New System.Windows.Forms.Padding(5, 3, 5, 3)
        Me.cmbFI.Name = "cmbFI"
        Me.cmbFI.Properties.Appearance.BackColor = System.Drawing.Color.LightGoldenrodYellow
        Me.cmbFI.Properties.Appearance.Options.UseBackColor = True
        Me.cmbFI.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo), New DevExpress.XtraEditors.Controls.EditorButton()})
        Me.cmbFI.Properties.DropDownRows = 8
        Me.cmbFI.Properties.ExportMode = DevExpress.XtraEditors.Repository.ExportMode.DisplayText
        Me.cmbFI.Properties.HotTrackItems = False
        Me.cmbFI.Properties.NullText = ""
        Me.cmbFI.Properties.SearchMode = DevExpress.XtraEditors.Controls.SearchMode.OnlyInPopup
        Me.cmbFI.Properties.ShowDropDown = DevExpress.XtraEditors.Controls.ShowDropDown.SingleClick
        Me.cmbFI.Properties.TextEditStyle = DevExpress.XtraEditors.Controls.TextEditStyles.Standard
        Me.cmbFI.Size = New System.Drawing.Size(353, 40)
        ToolTipTitleItem1.Text = "Bank/Financial Institution"
        ToolTipItem1.LeftIndent = 6
        ToolTipItem1.Text = "Please select Bank/Financial Institution."
        SuperToolTip1.Items.Add(ToolTipTitleItem1)
        SuperToolTip1.Items.Add(ToolTipItem1)
        Me.cmbFI.SuperTip = SuperToolTip1
        Me.cmbFI.TabIndex = 4
        ConditionValidationRule16.ConditionOperator = DevExpress.XtraEditors.DXErrorProvider.ConditionOperator.IsNotBlank
        ConditionValidationRule16.ErrorText = "This value is not valid"
        Me.dvpFwd.SetValidationRule(Me.cmbFI, ConditionValidationRule16)
        ConditionValidationRule17.ConditionOperator = DevExpress.XtraEditors.DXErrorProvider.ConditionOperator.IsNotBlank
        ConditionValidationRule17.ErrorText = "This value is not valid"
        Me.dvpFwdWS.SetValidationRule(Me.cmbFI, ConditionValidationRule17)
        '
        'lblCurrencyPair
        '
        Me.lblCurrencyPair.Location = New System.Drawing.Point(27, 244)
        Me.lblCurrencyPair.Margin = New System.Windows.Forms.Padding(5, 3, 5, 3)
        Me.lblCurrencyPair.Name = "lblCurrencyPair"
        Me.lblCurrencyPair.Size = New System.Drawing.Size(142, 25)
        Me.lblCurrencyPair.TabIndex = 1333217
        Me.lblCurrencyPair.Text = "lblCurrencyPair"
        '
        'lblMaturityDate
        '
        Me.lblMaturityDate.Location = New System.Drawing.Point(27, 127)
        Me.lblMaturityDate.Margin = New System.Windows.Forms.Padding(5, 3, 5, 3)
        Me.lblMaturityDate.Name = "lblMaturityDate"
        Me.lblMaturityDate.Size = New System.Drawing.Size(141, 25)
        Me.lblMaturityDate.TabIndex = 1333237
        Me.lblMaturityDate.Text = "lblMaturityDate"
        '
        'lblTotalFV
        '
        Me.lblTotalFV.Location = New System.Drawing.Point(646, 322)
        Me.lblTotalFV.Margin = New System.Windows.Forms.Padding(5, 3, 5, 3)
        Me.lblTotalFV.Name = "lblTotalFV"
        Me.lblTotalFV.Size = New System.Drawing.Size(93, 25)
        Me.lblTotalFV.TabIndex = 1333278
        Me.lblTotalFV.Text = "lblTotalFV"
        '
        'lblSettleDate
        '
        Me.lblSettleDate.Location = New System.Drawing.Point(27, 88)
        Me.lblSettleDate.Margin = New System.Windows.Forms.Padding(5, 3, 5, 3)
        Me.lblSettleDate.Name = "lblSettleDate"
        Me.lblSettleDate.Size = New System.Drawing.Size(118, 25)
        Me.lblSettleDate.TabIndex = 201
        Me.lblSettleDate.Text = "lblSettleDate"
        '
        'cmbCurrPair
        '
        Me.cmbCurrPair.Location = New System.Drawing.Point(252, 239)
        Me.cmbCurrPair.Margin = New System.Windows.Forms.Padding(5, 3, 5, 3)
        Me.cmbCurrPair.Name = "cmbCurrPair"
        Me.cmbCurrPair.Properties.Appearance.BackColor = System.Drawing.Color.LightGoldenrodYellow
        Me.cmbCurrPair.Properties.Appearance.Options.UseBackColor = True
        Me.cmbCurrPair.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo), New DevExpress.XtraEditors.Controls.EditorButton(), New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Plus)})
        Me.cmbCurrPair.Properties.DropDownRows = 8
        Me.cmbCurrPair.Properties.ExportMode = DevExpress.XtraEditors.Repository.ExportMode.DisplayText
        Me.cmbCurrPair.Properties.HotTrackItems = False
        Me.cmbCurrPair.Properties.NullText = ""
        Me.cmbCurrPair.Properties.SearchMode = DevExpress.XtraEditors.Controls.SearchMode.OnlyInPopup
        Me.cmbCurrPair.Properties.ShowDropDown = DevExpress.XtraEditors.Controls.ShowDropDown.SingleClick
        Me.cmbCurrPair.Properties.TextEditStyle = DevExpress.XtraEditors.Controls.TextEditStyles.Standard
        Me.cmbCurrPair.Size = New System.Drawing.Size(353, 40)
        Me.cmbCurrPair.TabIndex = 5
        ConditionValidationRule18.ConditionOperator = DevExpress.XtraEditors.DXErrorProvider.ConditionOperator.IsNotBlank
        ConditionValidationRule18.ErrorText = "This value is not valid"
        Me.dvpFwd.SetValidationRule(Me.cmbCurrPair, ConditionValidationRule18)
        ConditionValidationRule19.ConditionOperator = DevExpress.XtraEditors.DXErrorProvider.ConditionOperator.IsNotBlank
        ConditionValidationRule19.ErrorText = "This value is not valid"
        Me.dvpFwdWS.SetValidationRule(Me.cmbCurrPair, ConditionValidationRule19)
        '
        'dtpMaturityDate
        '
        Me.dtpMaturityDate.EditValue = Nothing
        Me.dtpMaturityDate.Location = New System.Drawing.Point(252, 122)
        Me.dtpMaturityDate.Margin = New System.Windows.Forms.Padding(5, 3, 5, 3)
        Me.dtpMaturityDate.Name = "dtpMaturityDate"
        Me.dtpMaturityDate.Properties.Appearance.BackColor = System.Drawing.Color.LightGoldenrodYellow
        Me.dtpMaturityDate.Properties.Appearance.Options.UseBackColor = True
        Me.dtpMaturityDate.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.dtpMaturityDate.Properties.CalendarTimeProperties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.dtpMaturityDate.Size = New System.Drawing.Size(353, 40)
        Me.dtpMaturityDate.TabIndex = 2
        ConditionValidationRule20.ConditionOperator = DevExpress.XtraEditors.DXErrorProvider.ConditionOperator.IsNotBlank
        ConditionValidationRule20.ErrorText = "This value is not valid"
        Me.dvpFwdWS.SetValidationRule(Me.dtpMaturityDate, ConditionValidationRule20)
        ConditionValidationRule21.ConditionOperator = DevExpress.XtraEditors.DXErrorProvider.ConditionOperator.IsNotBlank
        ConditionValidationRule21.ErrorText = "This value is not valid"
        Me.dvpFwd.SetValidationRule(Me.dtpMaturityDate, ConditionValidationRule21)
        '
        'pcExRate
        '
        Me.pcExRate.BorderStyle = DevExpress.XtraEditors.Controls.BorderStyles.NoBorder
        Me.pcExRate.Controls.Add(Me.lblExRateBnk)
        Me.pcExRate.Controls.Add(Me.CalcExRateBnk)
        Me.pcExRate.Location = New System.Drawing.Point(9, 317)
        Me.pcExRate.Margin = New System.Windows.Forms.Padding(5, 3, 5, 3)
        Me.pcExRate.Name = "pcExRate"
        Me.pcExRate.Size = New System.Drawing.Size(615, 42)
        Me.pcExRate.TabIndex = 9
        '
        'lblExRateBnk
        '
        Me.lblExRateBnk.Location = New System.Drawing.Point(21, 11)
        Me.lblExRateBnk.Margin = New System.Windows.Forms.Padding(5, 3, 5, 3)
        Me.lblExRateBnk.Name = "lblExRateBnk"
        Me.lblExRateBnk.Size = New System.Drawing.Size(122, 25)
        Me.lblExRateBnk.TabIndex = 133214
        Me.lblExRateBnk.Text = "lblExRateBnk"
        '
        'CalcExRateBnk
        '
        Me.CalcExRateBnk.Location = New System.Drawing.Point(243, 3)
        Me.CalcExRateBnk.Margin = New System.Windows.Forms.Padding(5, 3, 5, 3)
        Me.CalcExRateBnk.Name = "CalcExRateBnk"
        Me.CalcExRateBnk.Properties.Appearance.BackColor = System.Drawing.Color.LightGoldenrodYellow
        Me.CalcExRateBnk.Properties.Appearance.Options.UseBackColor = True
        Me.CalcExRateBnk.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.CalcExRateBnk.Properties.DisplayFormat.FormatString = "#,####0.000000;(#,####0.000000)"
        Me.CalcExRateBnk.Properties.DisplayFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.CalcExRateBnk.Properties.Mask.EditMask = "n8"
        Me.CalcExRateBnk.Size = New System.Drawing.Size(353, 40)
        Me.CalcExRateBnk.TabIndex = 10
        ConditionValidationRule22.ConditionOperator = DevExpress.XtraEditors.DXErrorProvider.ConditionOperator.Greater
        ConditionValidationRule22.ErrorText = "This value is not valid"
        ConditionValidationRule22.Value1 = New Decimal(New Integer() {0, 0, 0, 0})
        Me.dvpFwdWSClose.SetValidationRule(Me.CalcExRateBnk, ConditionValidationRule22)
        ConditionValidationRule23.ConditionOperator = DevExpress.XtraEditors.DXErrorProvider.ConditionOperator.Greater
        ConditionValidationRule23.ErrorText = "This value is not valid"
        ConditionValidationRule23.Value1 = New Decimal(New Integer() {0, 0, 0, 0})
        Me.dvpFwdClose.SetValidationRule(Me.CalcExRateBnk, ConditionValidationRule23)
        '
        'lblSettledCurr
        '
        Me.lblSettledCurr.Location = New System.Drawing.Point(648, 281)
        Me.lblSettledCurr.Margin = New System.Windows.Forms.Padding(5, 3, 5, 3)
        Me.lblSettledCurr.Name = "lblSettledCurr"
        Me.lblSettledCurr.Size = New System.Drawing.Size(128, 25)
        Me.lblSettledCurr.TabIndex = 1333232
        Me.lblSettledCurr.Text = "lblSettledCurr"
        '
        'lblCounterParty
        '
        Me.lblCounterParty.Location = New System.Drawing.Point(29, 205)
        Me.lblCounterParty.Margin = New System.Windows.Forms.Padding(5, 3, 5, 3)
        Me.lblCounterParty.Name = "lblCounterParty"
        Me.lblCounterParty.Size = New System.Drawing.Size(144, 25)
        Me.lblCounterParty.TabIndex = 133203
        Me.lblCounterParty.Text = "lblCounterParty"
        '
        'cmbHedgeCurr
        '
        Me.cmbHedgeCurr.Location = New System.Drawing.Point(252, 278)
        Me.cmbHedgeCurr.Margin = New System.Windows.Forms.Padding(5, 3, 5, 3)
        Me.cmbHedgeCurr.Name = "cmbHedgeCurr"
        Me.cmbHedgeCurr.Properties.Appearance.BackColor = System.Drawing.Color.LightGoldenrodYellow
        Me.cmbHedgeCurr.Properties.Appearance.Options.UseBackColor = True
        Me.cmbHedgeCurr.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.cmbHedgeCurr.Size = New System.Drawing.Size(219, 40)
        Me.cmbHedgeCurr.TabIndex = 6
        ConditionValidationRule24.ConditionOperator = DevExpress.XtraEditors.DXErrorProvider.ConditionOperator.IsNotBlank
        ConditionValidationRule24.ErrorText = "This value is not valid"
        Me.dvpFwdWS.SetValidationRule(Me.cmbHedgeCurr, ConditionValidationRule24)
        ConditionValidationRule25.ConditionOperator = DevExpress.XtraEditors.DXErrorProvider.ConditionOperator.IsNotBlank
        ConditionValidationRule25.ErrorText = "This value is not valid"
        Me.dvpFwd.SetValidationRule(Me.cmbHedgeCurr, ConditionValidationRule25)
        '
        'CalcTotalAmt
        '
        Me.CalcTotalAmt.Location = New System.Drawing.Point(879, 317)
        Me.CalcTotalAmt.Margin = New System.Windows.Forms.Padding(5, 3, 5, 3)
        Me.CalcTotalAmt.Name = "CalcTotalAmt"
        Me.CalcTotalAmt.Properties.Appearance.BackColor = System.Drawing.Color.LightGoldenrodYellow
        Me.CalcTotalAmt.Properties.Appearance.Options.UseBackColor = True
        Me.CalcTotalAmt.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.CalcTotalAmt.Properties.DisplayFormat.FormatString = "##,###,##0;[Red](##,###,##0)"
        Me.CalcTotalAmt.Properties.DisplayFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.CalcTotalAmt.Properties.Mask.EditMask = "n2"
        Me.CalcTotalAmt.Properties.Mask.UseMaskAsDisplayFormat = True
        Me.CalcTotalAmt.Size = New System.Drawing.Size(358, 40)
        Me.CalcTotalAmt.TabIndex = 11
        ConditionValidationRule26.ConditionOperator = DevExpress.XtraEditors.DXErrorProvider.ConditionOperator.Greater
        ConditionValidationRule26.ErrorText = "This value is not valid"
        ConditionValidationRule26.Value1 = New Decimal(New Integer() {0, 0, 0, 0})
        Me.dvpFwdWS.SetValidationRule(Me.CalcTotalAmt, ConditionValidationRule26)
        '
        'dtpSpotDate
        '
        Me.dtpSpotDate.EditValue = Nothing
        Me.dtpSpotDate.Location = New System.Drawing.Point(252, 83)
        Me.dtpSpotDate.Margin = New System.Windows.Forms.Padding(5, 3, 5, 3)
        Me.dtpSpotDate.Name = "dtpSpotDate"
        Me.dtpSpotDate.Properties.Appearance.BackColor = System.Drawing.Color.LightGoldenrodYellow
        Me.dtpSpotDate.Properties.Appearance.Options.UseBackColor = True
        Me.dtpSpotDate.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.dtpSpotDate.Properties.CalendarTimeProperties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton()})
        Me.dtpSpotDate.Size = New System.Drawing.Size(353, 40)
        ToolTipTitleItem2.Text = "Spot Date"
        ToolTipItem2.LeftIndent = 6
        ToolTipItem2.Text = "Please select Spot Date."
        SuperToolTip2.Items.Add(ToolTipTitleItem2)
        SuperToolTip2.Items.Add(ToolTipItem2)
        Me.dtpSpotDate.SuperTip = SuperToolTip2
        Me.dtpSpotDate.TabIndex = 1
        ConditionValidationRule27.ConditionOperator = DevExpress.XtraEditors.DXErrorProvider.ConditionOperator.IsNotBlank
        ConditionValidationRule27.ErrorText = "This value is not valid"
        Me.dvpFwdWS.SetValidationRule(Me.dtpSpotDate, ConditionValidationRule27)
        ConditionValidationRule28.ConditionOperator = DevExpress.XtraEditors.DXErrorProvider.ConditionOperator.IsNotBlank
        ConditionValidationRule28.ErrorText = "This value is not valid"
        Me.dvpFwd.SetValidationRule(Me.dtpSpotDate, ConditionValidationRule28)
        '
        'dtpTradeDate
        '
        Me.dtpTradeDate.EditValue = Nothing
        Me.dtpTradeDate.Location = New System.Drawing.Point(252, 44)
        Me.dtpTradeDate.Margin = New System.Windows.Forms.Padding(5, 3, 5, 3)
        Me.dtpTradeDate.Name = "dtpTradeDate"
        Me.dtpTradeDate.Properties.Appearance.BackColor = System.Drawing.Color.LightGoldenrodYellow
        Me.dtpTradeDate.Properties.Appearance.Options.UseBackColor = True
        Me.dtpTradeDate.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.dtpTradeDate.Properties.CalendarTimeProperties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton()})
        Me.dtpTradeDate.Size = New System.Drawing.Size(353, 40)
        ToolTipTitleItem3.Text = "Trade Date"
        ToolTipItem3.LeftIndent = 6
        ToolTipItem3.Text = "Please select Trade Date."
        SuperToolTip3.Items.Add(ToolTipTitleItem3)
        SuperToolTip3.Items.Add(ToolTipItem3)
        Me.dtpTradeDate.SuperTip = SuperToolTip3
        Me.dtpTradeDate.TabIndex = 0
        ConditionValidationRule36.ConditionOperator = DevExpress.XtraEditors.DXErrorProvider.ConditionOperator.IsNotBlank
        ConditionValidationRule36.ErrorText = "This value is not valid"
        Me.dvpFwdWS.SetValidationRule(Me.dtpTradeDate, ConditionValidationRule36)
        ConditionValidationRule37.ConditionOperator = DevExpress.XtraEditors.DXErrorProvider.ConditionOperator.IsNotBlank
        ConditionValidationRule37.ErrorText = "This value is not valid"
        Me.dvpFwd.SetValidationRule(Me.dtpTradeDate, ConditionValidationRule37)
        '
        'lblHedgeCurr
        '
        Me.lblHedgeCurr.Location = New System.Drawing.Point(29, 283)
        Me.lblHedgeCurr.Margin = New System.Windows.Forms.Padding(5, 3, 5, 3)
        Me.lblHedgeCurr.Name = "lblHedgeCurr"
        Me.lblHedgeCurr.Size = New System.Drawing.Size(123, 25)
        Me.lblHedgeCurr.TabIndex = 1333240
        Me.lblHedgeCurr.Text = "lblHedgeCurr"
        '
        'GvCloseRefPrice
        '
        Me.GvCloseRefPrice.AppearanceCell.BackColor = System.Drawing.Color.LightGoldenrodYellow
        Me.GvCloseRefPrice.AppearanceCell.Options.UseBackColor = True
        Me.GvCloseRefPrice.AppearanceHeader.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.GvCloseRefPrice.AppearanceHeader.Options.UseFont = True
        Me.GvCloseRefPrice.Caption = "GvCloseRefPrice"
        Me.GvCloseRefPrice.DisplayFormat.FormatString = "#,##0.000000;(#,##0.000000);-"
        Me.GvCloseRefPrice.DisplayFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.GvCloseRefPrice.FieldName = "CloseRefPrice"
        Me.GvCloseRefPrice.MinWidth = 40
        Me.GvCloseRefPrice.Name = "GvCloseRefPrice"
        Me.GvCloseRefPrice.Width = 150
        '
        'UcRPCurrencyForward
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(12.0!, 25.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.Controls.Add(Me.GcCcyFwd)
        Me.Margin = New System.Windows.Forms.Padding(5, 3, 5, 3)
        Me.Name = "UcRPCurrencyForward"
        Me.Size = New System.Drawing.Size(2631, 1397)
        CType(Me.GcCcyFwd, System.ComponentModel.ISupportInitialize).EndInit()
        Me.GcCcyFwd.ResumeLayout(False)
        Me.XtraScrollableControl1.ResumeLayout(False)
        CType(Me.GridControl1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.GridView1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.cmbRepresentative, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.cmbFundCode, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.CalcFaceValue, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.CalcSettledAmt, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.CalcFwdPointClient, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.RepositoryItemDateEdit1.CalendarTimeProperties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.RepositoryItemDateEdit1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.RepositoryItemDateEdit2.CalendarTimeProperties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.RepositoryItemDateEdit2, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.RepositoryItemDateEdit3.CalendarTimeProperties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.RepositoryItemDateEdit3, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.RepositoryItemDateEdit4.CalendarTimeProperties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.RepositoryItemDateEdit4, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.cmbCurrencyPair, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.cmbCounterParty, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.riCurrencyPair, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PanelControl5, System.ComponentModel.ISupportInitialize).EndInit()
        Me.PanelControl5.ResumeLayout(False)
        Me.PanelControl5.PerformLayout()
        CType(Me.txtTrnCode.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtTotalRow.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PanelControl1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.PanelControl1.ResumeLayout(False)
        CType(Me.grpUploadErrorList, System.ComponentModel.ISupportInitialize).EndInit()
        Me.grpUploadErrorList.ResumeLayout(False)
        CType(Me.ListBoxExcelUpload, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.gcRelatedInfo, System.ComponentModel.ISupportInitialize).EndInit()
        Me.gcRelatedInfo.ResumeLayout(False)
        CType(Me.pcRelatedInfo, System.ComponentModel.ISupportInitialize).EndInit()
        Me.pcRelatedInfo.ResumeLayout(False)
        Me.pcRelatedInfo.PerformLayout()
        CType(Me.txtValCode.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PanelControl7, System.ComponentModel.ISupportInitialize).EndInit()
        Me.PanelControl7.ResumeLayout(False)
        Me.PanelControl7.PerformLayout()
        CType(Me.chkValCode.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtRefNo.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtHedgeTagKey.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.pcTreasuryDealer, System.ComponentModel.ISupportInitialize).EndInit()
        Me.pcTreasuryDealer.ResumeLayout(False)
        Me.pcTreasuryDealer.PerformLayout()
        CType(Me.txtTreasuryDealer.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtGroupID.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtDealer.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PanelControl3, System.ComponentModel.ISupportInitialize).EndInit()
        Me.PanelControl3.ResumeLayout(False)
        Me.PanelControl3.PerformLayout()
        CType(Me.txtCshCP.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtCurr.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtCurr1.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtCurr2.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.gcOrderInfo, System.ComponentModel.ISupportInitialize).EndInit()
        Me.gcOrderInfo.ResumeLayout(False)
        Me.gcOrderInfo.PerformLayout()
        CType(Me.dtpFixingDate.Properties.CalendarTimeProperties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.dtpFixingDate.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.pcSettledAmt, System.ComponentModel.ISupportInitialize).EndInit()
        Me.pcSettledAmt.ResumeLayout(False)
        Me.pcSettledAmt.PerformLayout()
        CType(Me.CalcSettleAmt.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.pcFwdPt, System.ComponentModel.ISupportInitialize).EndInit()
        Me.pcFwdPt.ResumeLayout(False)
        Me.pcFwdPt.PerformLayout()
        CType(Me.CalcFwdPointBnk.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.cmbSettledCurr.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.gcReferencePrice, System.ComponentModel.ISupportInitialize).EndInit()
        Me.gcReferencePrice.ResumeLayout(False)
        CType(Me.pcListWSPrice, System.ComponentModel.ISupportInitialize).EndInit()
        Me.pcListWSPrice.ResumeLayout(False)
        Me.pcListWSPrice.PerformLayout()
        CType(Me.CalcListWSPrice.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.pcListRefPrice, System.ComponentModel.ISupportInitialize).EndInit()
        Me.pcListRefPrice.ResumeLayout(False)
        Me.pcListRefPrice.PerformLayout()
        CType(Me.CalcCloseRefPrice.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.CalcListRefPrice.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.cmbFI.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.cmbCurrPair.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.dtpMaturityDate.Properties.CalendarTimeProperties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.dtpMaturityDate.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.pcExRate, System.ComponentModel.ISupportInitialize).EndInit()
        Me.pcExRate.ResumeLayout(False)
        Me.pcExRate.PerformLayout()
        CType(Me.CalcExRateBnk.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.cmbHedgeCurr.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.CalcTotalAmt.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.dtpSpotDate.Properties.CalendarTimeProperties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.dtpSpotDate.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.dtpTradeDate.Properties.CalendarTimeProperties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.dtpTradeDate.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.dvpFwd, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.dvpFwdWS, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.dvpFwdClose, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.dvpFwdWSClose, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)

    End Sub

End Class
