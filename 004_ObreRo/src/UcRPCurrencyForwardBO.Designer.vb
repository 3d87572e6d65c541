Partial Class UcRPCurrencyForwardBO
    Inherits DevExpress.XtraEditors.XtraUserControl

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()>
    Private Sub InitializeComponent()
        Me.components = New System.ComponentModel.Container()
        Dim SuperToolTip1 As DevExpress.Utils.SuperToolTip = New DevExpress.Utils.SuperToolTip()
        Dim ToolTipTitleItem1 As DevExpress.Utils.ToolTipTitleItem = New DevExpress.Utils.ToolTipTitleItem()
        Dim ToolTipItem1 As DevExpress.Utils.ToolTipItem = New DevExpress.Utils.ToolTipItem()
        Dim ConditionValidationRule1 As DevExpress.XtraEditors.DXErrorProvider.ConditionValidationRule = New DevExpress.XtraEditors.DXErrorProvider.ConditionValidationRule()
        Dim ConditionValidationRule4 As DevExpress.XtraEditors.DXErrorProvider.ConditionValidationRule = New DevExpress.XtraEditors.DXErrorProvider.ConditionValidationRule()
        Dim ConditionValidationRule6 As DevExpress.XtraEditors.DXErrorProvider.ConditionValidationRule = New DevExpress.XtraEditors.DXErrorProvider.ConditionValidationRule()
        Dim ConditionValidationRule9 As DevExpress.XtraEditors.DXErrorProvider.ConditionValidationRule = New DevExpress.XtraEditors.DXErrorProvider.ConditionValidationRule()
        Dim ConditionValidationRule10 As DevExpress.XtraEditors.DXErrorProvider.ConditionValidationRule = New DevExpress.XtraEditors.DXErrorProvider.ConditionValidationRule()
        Dim ConditionValidationRule13 As DevExpress.XtraEditors.DXErrorProvider.ConditionValidationRule = New DevExpress.XtraEditors.DXErrorProvider.ConditionValidationRule()
        Dim ConditionValidationRule19 As DevExpress.XtraEditors.DXErrorProvider.ConditionValidationRule = New DevExpress.XtraEditors.DXErrorProvider.ConditionValidationRule()
        Dim ConditionValidationRule20 As DevExpress.XtraEditors.DXErrorProvider.ConditionValidationRule = New DevExpress.XtraEditors.DXErrorProvider.ConditionValidationRule()
        Dim ConditionValidationRule23 As DevExpress.XtraEditors.DXErrorProvider.ConditionValidationRule = New DevExpress.XtraEditors.DXErrorProvider.ConditionValidationRule()
        Dim ConditionValidationRule25 As DevExpress.XtraEditors.DXErrorProvider.ConditionValidationRule = New DevExpress.XtraEditors.DXErrorProvider.ConditionValidationRule()
        Dim ConditionValidationRule26 As DevExpress.XtraEditors.DXErrorProvider.ConditionValidationRule = New DevExpress.XtraEditors.DXErrorProvider.ConditionValidationRule()
        Dim ConditionValidationRule27 As DevExpress.XtraEditors.DXErrorProvider.ConditionValidationRule = New DevExpress.XtraEditors.DXErrorProvider.ConditionValidationRule()
        Dim ConditionValidationRule32 As DevExpress.XtraEditors.DXErrorProvider.ConditionValidationRule = New DevExpress.XtraEditors.DXErrorProvider.ConditionValidationRule()
        Dim SuperToolTip2 As DevExpress.Utils.SuperToolTip = New DevExpress.Utils.SuperToolTip()
        Dim ToolTipTitleItem2 As DevExpress.Utils.ToolTipTitleItem = New DevExpress.Utils.ToolTipTitleItem()
        Dim ToolTipItem2 As DevExpress.Utils.ToolTipItem = New DevExpress.Utils.ToolTipItem()
        Dim SuperToolTip3 As DevExpress.Utils.SuperToolTip = New DevExpress.Utils.SuperToolTip()
        Dim ToolTipItem3 As DevExpress.Utils.ToolTipItem = New DevExpress.Utils.ToolTipItem()
        Dim ConditionValidationRule28 As DevExpress.XtraEditors.DXErrorProvider.ConditionValidationRule = New DevExpress.XtraEditors.DXErrorProvider.ConditionValidationRule()
        Dim ConditionValidationRule29 As DevExpress.XtraEditors.DXErrorProvider.ConditionValidationRule = New DevExpress.XtraEditors.DXErrorProvider.ConditionValidationRule()
        Dim ConditionValidationRule33 As DevExpress.XtraEditors.DXErrorProvider.ConditionValidationRule = New DevExpress.XtraEditors.DXErrorProvider.ConditionValidationRule()
        Dim ConditionValidationRule34 As DevExpress.XtraEditors.DXErrorProvider.ConditionValidationRule = New DevExpress.XtraEditors.DXErrorProvider.ConditionValidationRule()
        Dim ConditionValidationRule30 As DevExpress.XtraEditors.DXErrorProvider.ConditionValidationRule = New DevExpress.XtraEditors.DXErrorProvider.ConditionValidationRule()
        Dim ConditionValidationRule31 As DevExpress.XtraEditors.DXErrorProvider.ConditionValidationRule = New DevExpress.XtraEditors.DXErrorProvider.ConditionValidationRule()
        Dim SuperToolTip4 As DevExpress.Utils.SuperToolTip = New DevExpress.Utils.SuperToolTip()
        Dim ToolTipTitleItem3 As DevExpress.Utils.ToolTipTitleItem = New DevExpress.Utils.ToolTipTitleItem()
        Dim ToolTipItem4 As DevExpress.Utils.ToolTipItem = New DevExpress.Utils.ToolTipItem()
        Dim ConditionValidationRule35 As DevExpress.XtraEditors.DXErrorProvider.ConditionValidationRule = New DevExpress.XtraEditors.DXErrorProvider.ConditionValidationRule()
        Dim ConditionValidationRule36 As DevExpress.XtraEditors.DXErrorProvider.ConditionValidationRule = New DevExpress.XtraEditors.DXErrorProvider.ConditionValidationRule()
        Dim ConditionValidationRule37 As DevExpress.XtraEditors.DXErrorProvider.ConditionValidationRule = New DevExpress.XtraEditors.DXErrorProvider.ConditionValidationRule()
        Dim ConditionValidationRule38 As DevExpress.XtraEditors.DXErrorProvider.ConditionValidationRule = New DevExpress.XtraEditors.DXErrorProvider.ConditionValidationRule()
        Dim CompareAgainstControlValidationRule1 As DevExpress.XtraEditors.DXErrorProvider.CompareAgainstControlValidationRule = New DevExpress.XtraEditors.DXErrorProvider.CompareAgainstControlValidationRule()
        Dim ConditionValidationRule39 As DevExpress.XtraEditors.DXErrorProvider.ConditionValidationRule = New DevExpress.XtraEditors.DXErrorProvider.ConditionValidationRule()
        Dim SuperToolTip5 As DevExpress.Utils.SuperToolTip = New DevExpress.Utils.SuperToolTip()
        Dim ToolTipTitleItem4 As DevExpress.Utils.ToolTipTitleItem = New DevExpress.Utils.ToolTipTitleItem()
        Dim ToolTipItem5 As DevExpress.Utils.ToolTipItem = New DevExpress.Utils.ToolTipItem()
        Dim ConditionValidationRule40 As DevExpress.XtraEditors.DXErrorProvider.ConditionValidationRule = New DevExpress.XtraEditors.DXErrorProvider.ConditionValidationRule()
        Dim ConditionValidationRule41 As DevExpress.XtraEditors.DXErrorProvider.ConditionValidationRule = New DevExpress.XtraEditors.DXErrorProvider.ConditionValidationRule()
        Me.dtpTradeDate = New DevExpress.XtraEditors.DateEdit()
        Me.GcCcyFwdBO = New DevExpress.XtraEditors.GroupControl()
        Me.XtraScrollableControl1 = New DevExpress.XtraEditors.XtraScrollableControl()
        Me.CalcOriRefPrice = New DevExpress.XtraEditors.CalcEdit()
        Me.pcExRateClient = New DevExpress.XtraEditors.PanelControl()
        Me.txtSettleCur = New DevExpress.XtraEditors.TextEdit()
        Me.txtCloseRefSettCur = New DevExpress.XtraEditors.TextEdit()
        Me.lblCloseRefSettAmt = New DevExpress.XtraEditors.LabelControl()
        Me.calcCloseRefSettleAmt = New DevExpress.XtraEditors.CalcEdit()
        Me.lblExRateClient = New DevExpress.XtraEditors.LabelControl()
        Me.CalcSettledAmt = New DevExpress.XtraEditors.CalcEdit()
        Me.CalcExRateClient = New DevExpress.XtraEditors.CalcEdit()
        Me.lblSettledAmt = New DevExpress.XtraEditors.LabelControl()
        Me.pcListWSPrice = New DevExpress.XtraEditors.PanelControl()
        Me.lblListWSPrice = New DevExpress.XtraEditors.LabelControl()
        Me.CalcListWSPrice = New DevExpress.XtraEditors.CalcEdit()
        Me.pcListRefPrice = New DevExpress.XtraEditors.PanelControl()
        Me.txtRefSettCur = New DevExpress.XtraEditors.TextEdit()
        Me.lblRefSettleAmt = New DevExpress.XtraEditors.LabelControl()
        Me.calcRefSettleAmt = New DevExpress.XtraEditors.CalcEdit()
        Me.lblListRefPrice = New DevExpress.XtraEditors.LabelControl()
        Me.CalcListRefPrice = New DevExpress.XtraEditors.CalcEdit()
        Me.chkOvrRefPrice = New DevExpress.XtraEditors.CheckEdit()
        Me.pcExRateBnk = New DevExpress.XtraEditors.PanelControl()
        Me.lblSettleBank = New DevExpress.XtraEditors.LabelControl()
        Me.lblExRateBnk = New DevExpress.XtraEditors.LabelControl()
        Me.CalcSettleBnkAmt = New DevExpress.XtraEditors.CalcEdit()
        Me.CalcExRateBnk = New DevExpress.XtraEditors.CalcEdit()
        Me.txtHedgeCur = New DevExpress.XtraEditors.TextEdit()
        Me.txtMasterBuyID = New DevExpress.XtraEditors.TextEdit()
        Me.dtpFixDate = New DevExpress.XtraEditors.DateEdit()
        Me.lblFixDate = New DevExpress.XtraEditors.LabelControl()
        Me.txtVetoErr = New DevExpress.XtraEditors.TextEdit()
        Me.txtVeto = New DevExpress.XtraEditors.TextEdit()
        Me.lblVetoPass = New DevExpress.XtraEditors.LabelControl()
        Me.pcRemarks = New DevExpress.XtraEditors.PanelControl()
        Me.txtValCode = New DevExpress.XtraEditors.TextEdit()
        Me.lblValCode = New DevExpress.XtraEditors.LabelControl()
        Me.txtHedgeTagKey = New DevExpress.XtraEditors.TextEdit()
        Me.lblHedgeTagKey = New DevExpress.XtraEditors.LabelControl()
        Me.lblRemarks = New DevExpress.XtraEditors.LabelControl()
        Me.rtbRemarks = New System.Windows.Forms.RichTextBox()
        Me.chkAutoSettle = New DevExpress.XtraEditors.CheckEdit()
        Me.gcReferencePrice = New DevExpress.XtraEditors.GroupControl()
        Me.lblFwdPointClient = New DevExpress.XtraEditors.LabelControl()
        Me.CalcFwdPtClient = New DevExpress.XtraEditors.CalcEdit()
        Me.CalcFwdPointBnk = New DevExpress.XtraEditors.CalcEdit()
        Me.lblFwdPointBnk = New DevExpress.XtraEditors.LabelControl()
        Me.gcRevDetails = New DevExpress.XtraEditors.GroupControl()
        Me.lblRevDate = New DevExpress.XtraEditors.LabelControl()
        Me.lblRevAccDate = New DevExpress.XtraEditors.LabelControl()
        Me.dtpRevDate = New DevExpress.XtraEditors.DateEdit()
        Me.dtpRevAccDate = New DevExpress.XtraEditors.DateEdit()
        Me.cmbTrnType = New DevExpress.XtraEditors.ComboBoxEdit()
        Me.lblTrnType = New DevExpress.XtraEditors.LabelControl()
        Me.rgOpenClose = New DevExpress.XtraEditors.RadioGroup()
        Me.lblAccountingDate = New DevExpress.XtraEditors.LabelControl()
        Me.dtpAccDate = New DevExpress.XtraEditors.DateEdit()
        Me.PanelControl2 = New DevExpress.XtraEditors.PanelControl()
        Me.btnChgValCode = New DevExpress.XtraEditors.SimpleButton()
        Me.btnListHolding = New DevExpress.XtraEditors.SimpleButton()
        Me.btnNew = New DevExpress.XtraEditors.SimpleButton()
        Me.btnSave = New DevExpress.XtraEditors.SimpleButton()
        Me.btnEdit = New DevExpress.XtraEditors.SimpleButton()
        Me.btnReverse = New DevExpress.XtraEditors.SimpleButton()
        Me.pcWSProfit = New DevExpress.XtraEditors.PanelControl()
        Me.lblWSProfit = New DevExpress.XtraEditors.LabelControl()
        Me.picError = New System.Windows.Forms.PictureBox()
        Me.CalcWSProfit = New DevExpress.XtraEditors.CalcEdit()
        Me.lblFaceValue = New DevExpress.XtraEditors.LabelControl()
        Me.cmbFundCode = New FendarenControls.FendarenLookUpEdit()
        Me.CalcFaceValue = New DevExpress.XtraEditors.CalcEdit()
        Me.gcRelatedInfo = New DevExpress.XtraEditors.GroupControl()
        Me.pcClientInfo = New DevExpress.XtraEditors.PanelControl()
        Me.lblClientRegion = New DevExpress.XtraEditors.LabelControl()
        Me.lblClientType = New DevExpress.XtraEditors.LabelControl()
        Me.txtClientType = New DevExpress.XtraEditors.TextEdit()
        Me.txtClientRegion = New DevExpress.XtraEditors.TextEdit()
        Me.PanelControl7 = New DevExpress.XtraEditors.PanelControl()
        Me.lblOpenRefNo = New DevExpress.XtraEditors.LabelControl()
        Me.txtOpenRefNo = New DevExpress.XtraEditors.TextEdit()
        Me.chkValCode = New DevExpress.XtraEditors.CheckEdit()
        Me.txtParcelID = New DevExpress.XtraEditors.TextEdit()
        Me.txtRefNo = New DevExpress.XtraEditors.TextEdit()
        Me.txtMasterID = New DevExpress.XtraEditors.TextEdit()
        Me.lblRefNo = New DevExpress.XtraEditors.LabelControl()
        Me.txtGroupID = New DevExpress.XtraEditors.TextEdit()
        Me.lblDealNo = New DevExpress.XtraEditors.LabelControl()
        Me.txtDealer = New DevExpress.XtraEditors.TextEdit()
        Me.lblDealer = New DevExpress.XtraEditors.LabelControl()
        Me.PanelControl3 = New DevExpress.XtraEditors.PanelControl()
        Me.txtCshCP = New DevExpress.XtraEditors.TextEdit()
        Me.txtCurr = New DevExpress.XtraEditors.TextEdit()
        Me.txtCurr1 = New DevExpress.XtraEditors.TextEdit()
        Me.lblStockCode = New DevExpress.XtraEditors.LabelControl()
        Me.txtCurr2 = New DevExpress.XtraEditors.TextEdit()
        Me.Label3 = New System.Windows.Forms.Label()
        Me.Label1 = New System.Windows.Forms.Label()
        Me.Label2 = New System.Windows.Forms.Label()
        Me.lblFundCode = New DevExpress.XtraEditors.LabelControl()
        Me.lblCurrencyPair = New DevExpress.XtraEditors.LabelControl()
        Me.cmbCurrPair = New FendarenControls.FendarenLookUpEdit()
        Me.lblCounterParty = New DevExpress.XtraEditors.LabelControl()
        Me.dtpSpotDate = New DevExpress.XtraEditors.DateEdit()
        Me.lblHedgeCurr = New DevExpress.XtraEditors.LabelControl()
        Me.lblSettledCurr = New DevExpress.XtraEditors.LabelControl()
        Me.cmbHedgeCurr = New DevExpress.XtraEditors.ComboBoxEdit()
        Me.lblSettleDate = New DevExpress.XtraEditors.LabelControl()
        Me.dtpMaturityDate = New DevExpress.XtraEditors.DateEdit()
        Me.LblTradeDate = New DevExpress.XtraEditors.LabelControl()
        Me.lblMaturityDate = New DevExpress.XtraEditors.LabelControl()
        Me.cmbFI = New FendarenControls.FendarenLookUpEdit()
        Me.cmbSettledCurr = New DevExpress.XtraEditors.ComboBoxEdit()
        Me.dvpFWDOpen = New DevExpress.XtraEditors.DXErrorProvider.DXValidationProvider(Me.components)
        Me.dvpFWDClose = New DevExpress.XtraEditors.DXErrorProvider.DXValidationProvider(Me.components)
        Me.dvpFWDWSOpen = New DevExpress.XtraEditors.DXErrorProvider.DXValidationProvider(Me.components)
        Me.dvpFWDWSClose = New DevExpress.XtraEditors.DXErrorProvider.DXValidationProvider(Me.components)
        CType(Me.dtpTradeDate.Properties.CalendarTimeProperties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.dtpTradeDate.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.GcCcyFwdBO, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.GcCcyFwdBO.SuspendLayout()
        Me.XtraScrollableControl1.SuspendLayout()
        CType(Me.CalcOriRefPrice.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.pcExRateClient, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.pcExRateClient.SuspendLayout()
        CType(Me.txtSettleCur.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtCloseRefSettCur.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.calcCloseRefSettleAmt.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.CalcSettledAmt.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.CalcExRateClient.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.pcListWSPrice, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.pcListWSPrice.SuspendLayout()
        CType(Me.CalcListWSPrice.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.pcListRefPrice, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.pcListRefPrice.SuspendLayout()
        CType(Me.txtRefSettCur.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.calcRefSettleAmt.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.CalcListRefPrice.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.chkOvrRefPrice.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.pcExRateBnk, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.pcExRateBnk.SuspendLayout()
        CType(Me.CalcSettleBnkAmt.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.CalcExRateBnk.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtHedgeCur.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtMasterBuyID.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.dtpFixDate.Properties.CalendarTimeProperties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.dtpFixDate.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtVetoErr.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtVeto.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.pcRemarks, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.pcRemarks.SuspendLayout()
        CType(Me.txtValCode.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtHedgeTagKey.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.chkAutoSettle.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.gcReferencePrice, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.gcReferencePrice.SuspendLayout()
        CType(Me.CalcFwdPtClient.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.CalcFwdPointBnk.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.gcRevDetails, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.gcRevDetails.SuspendLayout()
        CType(Me.dtpRevDate.Properties.CalendarTimeProperties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.dtpRevDate.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.dtpRevAccDate.Properties.CalendarTimeProperties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.dtpRevAccDate.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.cmbTrnType.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.rgOpenClose.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.dtpAccDate.Properties.CalendarTimeProperties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.dtpAccDate.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PanelControl2, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.PanelControl2.SuspendLayout()
        CType(Me.pcWSProfit, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.pcWSProfit.SuspendLayout()
        CType(Me.picError, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.CalcWSProfit.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.cmbFundCode.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.CalcFaceValue.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.gcRelatedInfo, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.gcRelatedInfo.SuspendLayout()
        CType(Me.pcClientInfo, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.pcClientInfo.SuspendLayout()
        CType(Me.txtClientType.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtClientRegion.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PanelControl7, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.PanelControl7.SuspendLayout()
        CType(Me.txtOpenRefNo.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.chkValCode.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtParcelID.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtRefNo.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtMasterID.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtGroupID.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtDealer.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PanelControl3, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.PanelControl3.SuspendLayout()
        CType(Me.txtCshCP.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtCurr.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtCurr1.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtCurr2.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.cmbCurrPair.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.dtpSpotDate.Properties.CalendarTimeProperties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.dtpSpotDate.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.cmbHedgeCurr.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.dtpMaturityDate.Properties.CalendarTimeProperties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.dtpMaturityDate.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.cmbFI.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.cmbSettledCurr.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.dvpFWDOpen, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.dvpFWDClose, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.dvpFWDWSOpen, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.dvpFWDWSClose, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'dtpTradeDate
        '
        Me.dtpTradeDate.EditValue = Nothing
        Me.dtpTradeDate.Location = New System.Drawing.Point(286, 191)
        Me.dtpTradeDate.Margin = New System.Windows.Forms.Padding(5, 6, 5, 6)
        Me.dtpTradeDate.Name = "dtpTradeDate"
        Me.dtpTradeDate.Properties.Appearance.BackColor = System.Drawing.Color.LightGoldenrodYellow
        Me.dtpTradeDate.Properties.Appearance.Options.UseBackColor = True
        Me.dtpTradeDate.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.dtpTradeDate.Properties.CalendarTimeProperties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton()})
        Me.dtpTradeDate.Properties.DisplayFormat.FormatString = "dd-MMM-yyyy"
        Me.dtpTradeDate.Properties.DisplayFormat.FormatType = DevExpress.Utils.FormatType.DateTime
        Me.dtpTradeDate.Properties.EditFormat.FormatString = "dd-MMM-yyyy"
        Me.dtpTradeDate.Properties.EditFormat.FormatType = DevExpress.Utils.FormatType.DateTime
        Me.dtpTradeDate.Size = New System.Drawing.Size(336, 40)
        ToolTipTitleItem1.Text = "Trade Date"
        ToolTipItem1.LeftIndent = 6
        ToolTipItem1.Text = "Please select Trade Date."
        SuperToolTip1.Items.Add(ToolTipTitleItem1)
        SuperToolTip1.Items.Add(ToolTipItem1)
        Me.dtpTradeDate.SuperTip = SuperToolTip1
        Me.dtpTradeDate.TabIndex = 4
        ConditionValidationRule1.ConditionOperator = DevExpress.XtraEditors.DXErrorProvider.ConditionOperator.IsNotBlank
        ConditionValidationRule1.ErrorText = "This value is not valid"
        Me.dvpFWDOpen.SetValidationRule(Me.dtpTradeDate, ConditionValidationRule1)
        ConditionValidationRule4.ConditionOperator = DevExpress.XtraEditors.DXErrorProvider.ConditionOperator.IsNotBlank
        ConditionValidationRule4.ErrorText = "This value is not valid"
        Me.dvpFWDWSOpen.SetValidationRule(Me.dtpTradeDate, ConditionValidationRule4)
        '
        'GcCcyFwdBO
        '
        Me.GcCcyFwdBO.AppearanceCaption.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.GcCcyFwdBO.AppearanceCaption.Options.UseFont = True
        Me.GcCcyFwdBO.Controls.Add(Me.XtraScrollableControl1)
        Me.GcCcyFwdBO.Dock = System.Windows.Forms.DockStyle.Fill
        Me.GcCcyFwdBO.Location = New System.Drawing.Point(0, 0)
        Me.GcCcyFwdBO.Margin = New System.Windows.Forms.Padding(5, 6, 5, 6)
        Me.GcCcyFwdBO.Name = "GcCcyFwdBO"
        Me.GcCcyFwdBO.Size = New System.Drawing.Size(2585, 1195)
        Me.GcCcyFwdBO.TabIndex = 0
        Me.GcCcyFwdBO.Text = "GcCcyFwdBO"
        '
        'XtraScrollableControl1
        '
        Me.XtraScrollableControl1.Controls.Add(Me.CalcOriRefPrice)
        Me.XtraScrollableControl1.Controls.Add(Me.pcExRateClient)
        Me.XtraScrollableControl1.Controls.Add(Me.pcListWSPrice)
        Me.XtraScrollableControl1.Controls.Add(Me.pcListRefPrice)
        Me.XtraScrollableControl1.Controls.Add(Me.pcExRateBnk)
        Me.XtraScrollableControl1.Controls.Add(Me.txtHedgeCur)
        Me.XtraScrollableControl1.Controls.Add(Me.txtMasterBuyID)
        Me.XtraScrollableControl1.Controls.Add(Me.dtpFixDate)
        Me.XtraScrollableControl1.Controls.Add(Me.lblFixDate)
        Me.XtraScrollableControl1.Controls.Add(Me.txtVetoErr)
        Me.XtraScrollableControl1.Controls.Add(Me.txtVeto)
        Me.XtraScrollableControl1.Controls.Add(Me.lblVetoPass)
        Me.XtraScrollableControl1.Controls.Add(Me.pcRemarks)
        Me.XtraScrollableControl1.Controls.Add(Me.chkAutoSettle)
        Me.XtraScrollableControl1.Controls.Add(Me.gcReferencePrice)
        Me.XtraScrollableControl1.Controls.Add(Me.gcRevDetails)
        Me.XtraScrollableControl1.Controls.Add(Me.cmbTrnType)
        Me.XtraScrollableControl1.Controls.Add(Me.lblTrnType)
        Me.XtraScrollableControl1.Controls.Add(Me.rgOpenClose)
        Me.XtraScrollableControl1.Controls.Add(Me.lblAccountingDate)
        Me.XtraScrollableControl1.Controls.Add(Me.dtpAccDate)
        Me.XtraScrollableControl1.Controls.Add(Me.PanelControl2)
        Me.XtraScrollableControl1.Controls.Add(Me.pcWSProfit)
        Me.XtraScrollableControl1.Controls.Add(Me.lblFaceValue)
        Me.XtraScrollableControl1.Controls.Add(Me.cmbFundCode)
        Me.XtraScrollableControl1.Controls.Add(Me.CalcFaceValue)
        Me.XtraScrollableControl1.Controls.Add(Me.gcRelatedInfo)
        Me.XtraScrollableControl1.Controls.Add(Me.lblFundCode)
        Me.XtraScrollableControl1.Controls.Add(Me.lblCurrencyPair)
        Me.XtraScrollableControl1.Controls.Add(Me.cmbCurrPair)
        Me.XtraScrollableControl1.Controls.Add(Me.lblCounterParty)
        Me.XtraScrollableControl1.Controls.Add(Me.dtpTradeDate)
        Me.XtraScrollableControl1.Controls.Add(Me.dtpSpotDate)
        Me.XtraScrollableControl1.Controls.Add(Me.lblHedgeCurr)
        Me.XtraScrollableControl1.Controls.Add(Me.lblSettledCurr)
        Me.XtraScrollableControl1.Controls.Add(Me.cmbHedgeCurr)
        Me.XtraScrollableControl1.Controls.Add(Me.lblSettleDate)
        Me.XtraScrollableControl1.Controls.Add(Me.dtpMaturityDate)
        Me.XtraScrollableControl1.Controls.Add(Me.LblTradeDate)
        Me.XtraScrollableControl1.Controls.Add(Me.lblMaturityDate)
        Me.XtraScrollableControl1.Controls.Add(Me.cmbFI)
        Me.XtraScrollableControl1.Controls.Add(Me.cmbSettledCurr)
        Me.XtraScrollableControl1.Dock = System.Windows.Forms.DockStyle.Fill
        Me.XtraScrollableControl1.Location = New System.Drawing.Point(3, 45)
        Me.XtraScrollableControl1.Margin = New System.Windows.Forms.Padding(5, 6, 5, 6)
        Me.XtraScrollableControl1.Name = "XtraScrollableControl1"
        Me.XtraScrollableControl1.Size = New System.Drawing.Size(2579, 1147)
        Me.XtraScrollableControl1.TabIndex = 1333262
        '
        'CalcOriRefPrice
        '
        Me.CalcOriRefPrice.Location = New System.Drawing.Point(983, 166)
        Me.CalcOriRefPrice.Margin = New System.Windows.Forms.Padding(5, 6, 5, 6)
        Me.CalcOriRefPrice.Name = "CalcOriRefPrice"
        Me.CalcOriRefPrice.Properties.Appearance.BackColor = System.Drawing.Color.LightGoldenrodYellow
        Me.CalcOriRefPrice.Properties.Appearance.Options.UseBackColor = True
        Me.CalcOriRefPrice.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.CalcOriRefPrice.Properties.DisplayFormat.FormatString = "#,####0.000000;(#,####0.000000)"
        Me.CalcOriRefPrice.Properties.DisplayFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.CalcOriRefPrice.Properties.Mask.EditMask = "n12"
        Me.CalcOriRefPrice.Size = New System.Drawing.Size(336, 40)
        Me.CalcOriRefPrice.TabIndex = 1333285
        ConditionValidationRule6.ConditionOperator = DevExpress.XtraEditors.DXErrorProvider.ConditionOperator.Greater
        ConditionValidationRule6.ErrorText = "This value is not valid"
        ConditionValidationRule6.Value1 = New Decimal(New Integer() {0, 0, 0, 0})
        Me.dvpFWDWSOpen.SetValidationRule(Me.CalcOriRefPrice, ConditionValidationRule6)
        Me.CalcOriRefPrice.Visible = False
        '
        'pcExRateClient
        '
        Me.pcExRateClient.BorderStyle = DevExpress.XtraEditors.Controls.BorderStyles.NoBorder
        Me.pcExRateClient.Controls.Add(Me.txtSettleCur)
        Me.pcExRateClient.Controls.Add(Me.txtCloseRefSettCur)
        Me.pcExRateClient.Controls.Add(Me.lblCloseRefSettAmt)
        Me.pcExRateClient.Controls.Add(Me.calcCloseRefSettleAmt)
        Me.pcExRateClient.Controls.Add(Me.lblExRateClient)
        Me.pcExRateClient.Controls.Add(Me.CalcSettledAmt)
        Me.pcExRateClient.Controls.Add(Me.CalcExRateClient)
        Me.pcExRateClient.Controls.Add(Me.lblSettledAmt)
        Me.pcExRateClient.Location = New System.Drawing.Point(9, 664)
        Me.pcExRateClient.Margin = New System.Windows.Forms.Padding(5, 6, 5, 6)
        Me.pcExRateClient.Name = "pcExRateClient"
        Me.pcExRateClient.Size = New System.Drawing.Size(1353, 102)
        Me.pcExRateClient.TabIndex = 1333284
        '
        'txtSettleCur
        '
        Me.txtSettleCur.Enabled = False
        Me.txtSettleCur.Location = New System.Drawing.Point(195, 50)
        Me.txtSettleCur.Margin = New System.Windows.Forms.Padding(5, 6, 5, 6)
        Me.txtSettleCur.Name = "txtSettleCur"
        Me.txtSettleCur.Size = New System.Drawing.Size(72, 40)
        Me.txtSettleCur.TabIndex = 1333284
        '
        'txtCloseRefSettCur
        '
        Me.txtCloseRefSettCur.Enabled = False
        Me.txtCloseRefSettCur.Location = New System.Drawing.Point(891, 6)
        Me.txtCloseRefSettCur.Margin = New System.Windows.Forms.Padding(5, 6, 5, 6)
        Me.txtCloseRefSettCur.Name = "txtCloseRefSettCur"
        Me.txtCloseRefSettCur.Size = New System.Drawing.Size(72, 40)
        Me.txtCloseRefSettCur.TabIndex = 1333283
        '
        'lblCloseRefSettAmt
        '
        Me.lblCloseRefSettAmt.Location = New System.Drawing.Point(679, 11)
        Me.lblCloseRefSettAmt.Margin = New System.Windows.Forms.Padding(5, 6, 5, 6)
        Me.lblCloseRefSettAmt.Name = "lblCloseRefSettAmt"
        Me.lblCloseRefSettAmt.Size = New System.Drawing.Size(177, 25)
        Me.lblCloseRefSettAmt.TabIndex = 1333283
        Me.lblCloseRefSettAmt.Text = "lblCloseRefSettAmt"
        '
        'calcCloseRefSettleAmt
        '
        Me.calcCloseRefSettleAmt.Enabled = False
        Me.calcCloseRefSettleAmt.Location = New System.Drawing.Point(974, 6)
        Me.calcCloseRefSettleAmt.Margin = New System.Windows.Forms.Padding(5, 6, 5, 6)
        Me.calcCloseRefSettleAmt.Name = "calcCloseRefSettleAmt"
        Me.calcCloseRefSettleAmt.Properties.Appearance.BackColor = System.Drawing.Color.White
        Me.calcCloseRefSettleAmt.Properties.Appearance.Options.UseBackColor = True
        Me.calcCloseRefSettleAmt.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.calcCloseRefSettleAmt.Properties.DisplayFormat.FormatString = "##,###,##0;[Red](##,###,##0)"
        Me.calcCloseRefSettleAmt.Properties.DisplayFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.calcCloseRefSettleAmt.Properties.EditFormat.FormatString = "##,###,##0;[Red](##,###,##0)"
        Me.calcCloseRefSettleAmt.Properties.EditFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.calcCloseRefSettleAmt.Properties.Mask.EditMask = "n2"
        Me.calcCloseRefSettleAmt.Properties.Mask.UseMaskAsDisplayFormat = True
        Me.calcCloseRefSettleAmt.Size = New System.Drawing.Size(336, 40)
        Me.calcCloseRefSettleAmt.TabIndex = 1333282
        '
        'lblExRateClient
        '
        Me.lblExRateClient.Location = New System.Drawing.Point(21, 8)
        Me.lblExRateClient.Margin = New System.Windows.Forms.Padding(5, 6, 5, 6)
        Me.lblExRateClient.Name = "lblExRateClient"
        Me.lblExRateClient.Size = New System.Drawing.Size(139, 25)
        Me.lblExRateClient.TabIndex = 1333268
        Me.lblExRateClient.Text = "lblExRateClient"
        '
        'CalcSettledAmt
        '
        Me.CalcSettledAmt.Location = New System.Drawing.Point(278, 50)
        Me.CalcSettledAmt.Margin = New System.Windows.Forms.Padding(5, 6, 5, 6)
        Me.CalcSettledAmt.Name = "CalcSettledAmt"
        Me.CalcSettledAmt.Properties.Appearance.BackColor = System.Drawing.Color.White
        Me.CalcSettledAmt.Properties.Appearance.Options.UseBackColor = True
        Me.CalcSettledAmt.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.CalcSettledAmt.Properties.DisplayFormat.FormatString = "##,###,##0;[Red](##,###,##0)"
        Me.CalcSettledAmt.Properties.DisplayFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.CalcSettledAmt.Properties.Mask.EditMask = "n2"
        Me.CalcSettledAmt.Properties.Mask.UseMaskAsDisplayFormat = True
        Me.CalcSettledAmt.Size = New System.Drawing.Size(336, 40)
        Me.CalcSettledAmt.TabIndex = 21
        '
        'CalcExRateClient
        '
        Me.CalcExRateClient.Location = New System.Drawing.Point(278, 3)
        Me.CalcExRateClient.Margin = New System.Windows.Forms.Padding(5, 6, 5, 6)
        Me.CalcExRateClient.Name = "CalcExRateClient"
        Me.CalcExRateClient.Properties.Appearance.BackColor = System.Drawing.Color.LightGoldenrodYellow
        Me.CalcExRateClient.Properties.Appearance.Options.UseBackColor = True
        Me.CalcExRateClient.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.CalcExRateClient.Properties.DisplayFormat.FormatString = "#,####0.000000;(#,####0.000000)"
        Me.CalcExRateClient.Properties.DisplayFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.CalcExRateClient.Properties.Mask.EditMask = "n12"
        Me.CalcExRateClient.Size = New System.Drawing.Size(336, 40)
        Me.CalcExRateClient.TabIndex = 20
        ConditionValidationRule9.ConditionOperator = DevExpress.XtraEditors.DXErrorProvider.ConditionOperator.Greater
        ConditionValidationRule9.ErrorText = "This value is not valid"
        ConditionValidationRule9.Value1 = New Decimal(New Integer() {0, 0, 0, 0})
        Me.dvpFWDClose.SetValidationRule(Me.CalcExRateClient, ConditionValidationRule9)
        '
        'lblSettledAmt
        '
        Me.lblSettledAmt.Location = New System.Drawing.Point(21, 56)
        Me.lblSettledAmt.Margin = New System.Windows.Forms.Padding(5, 6, 5, 6)
        Me.lblSettledAmt.Name = "lblSettledAmt"
        Me.lblSettledAmt.Size = New System.Drawing.Size(125, 25)
        Me.lblSettledAmt.TabIndex = 1333265
        Me.lblSettledAmt.Text = "lblSettledAmt"
        '
        'pcListWSPrice
        '
        Me.pcListWSPrice.BorderStyle = DevExpress.XtraEditors.Controls.BorderStyles.NoBorder
        Me.pcListWSPrice.Controls.Add(Me.lblListWSPrice)
        Me.pcListWSPrice.Controls.Add(Me.CalcListWSPrice)
        Me.pcListWSPrice.Location = New System.Drawing.Point(1390, 614)
        Me.pcListWSPrice.Margin = New System.Windows.Forms.Padding(5, 6, 5, 6)
        Me.pcListWSPrice.Name = "pcListWSPrice"
        Me.pcListWSPrice.Size = New System.Drawing.Size(638, 50)
        Me.pcListWSPrice.TabIndex = 1333281
        '
        'lblListWSPrice
        '
        Me.lblListWSPrice.Location = New System.Drawing.Point(22, 11)
        Me.lblListWSPrice.Margin = New System.Windows.Forms.Padding(5, 6, 5, 6)
        Me.lblListWSPrice.Name = "lblListWSPrice"
        Me.lblListWSPrice.Size = New System.Drawing.Size(130, 25)
        Me.lblListWSPrice.TabIndex = 1333266
        Me.lblListWSPrice.Text = "lblListWSPrice"
        '
        'CalcListWSPrice
        '
        Me.CalcListWSPrice.Location = New System.Drawing.Point(278, 6)
        Me.CalcListWSPrice.Margin = New System.Windows.Forms.Padding(5, 6, 5, 6)
        Me.CalcListWSPrice.Name = "CalcListWSPrice"
        Me.CalcListWSPrice.Properties.Appearance.BackColor = System.Drawing.Color.LightGoldenrodYellow
        Me.CalcListWSPrice.Properties.Appearance.Options.UseBackColor = True
        Me.CalcListWSPrice.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.CalcListWSPrice.Properties.DisplayFormat.FormatString = "#,####0.000000;(#,####0.000000)"
        Me.CalcListWSPrice.Properties.DisplayFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.CalcListWSPrice.Properties.Mask.EditMask = "n8"
        Me.CalcListWSPrice.Size = New System.Drawing.Size(336, 40)
        Me.CalcListWSPrice.TabIndex = 13
        ConditionValidationRule10.ConditionOperator = DevExpress.XtraEditors.DXErrorProvider.ConditionOperator.Greater
        ConditionValidationRule10.ErrorText = "This value is not valid"
        ConditionValidationRule10.Value1 = New Decimal(New Integer() {0, 0, 0, 0})
        Me.dvpFWDWSOpen.SetValidationRule(Me.CalcListWSPrice, ConditionValidationRule10)
        '
        'pcListRefPrice
        '
        Me.pcListRefPrice.BorderStyle = DevExpress.XtraEditors.Controls.BorderStyles.NoBorder
        Me.pcListRefPrice.Controls.Add(Me.txtRefSettCur)
        Me.pcListRefPrice.Controls.Add(Me.lblRefSettleAmt)
        Me.pcListRefPrice.Controls.Add(Me.calcRefSettleAmt)
        Me.pcListRefPrice.Controls.Add(Me.lblListRefPrice)
        Me.pcListRefPrice.Controls.Add(Me.CalcListRefPrice)
        Me.pcListRefPrice.Controls.Add(Me.chkOvrRefPrice)
        Me.pcListRefPrice.Location = New System.Drawing.Point(9, 614)
        Me.pcListRefPrice.Margin = New System.Windows.Forms.Padding(5, 6, 5, 6)
        Me.pcListRefPrice.Name = "pcListRefPrice"
        Me.pcListRefPrice.Size = New System.Drawing.Size(1353, 50)
        Me.pcListRefPrice.TabIndex = 1333282
        '
        'txtRefSettCur
        '
        Me.txtRefSettCur.Enabled = False
        Me.txtRefSettCur.Location = New System.Drawing.Point(891, 9)
        Me.txtRefSettCur.Margin = New System.Windows.Forms.Padding(5, 6, 5, 6)
        Me.txtRefSettCur.Name = "txtRefSettCur"
        Me.txtRefSettCur.Size = New System.Drawing.Size(72, 40)
        Me.txtRefSettCur.TabIndex = 1333281
        '
        'lblRefSettleAmt
        '
        Me.lblRefSettleAmt.Location = New System.Drawing.Point(679, 14)
        Me.lblRefSettleAmt.Margin = New System.Windows.Forms.Padding(5, 6, 5, 6)
        Me.lblRefSettleAmt.Name = "lblRefSettleAmt"
        Me.lblRefSettleAmt.Size = New System.Drawing.Size(144, 25)
        Me.lblRefSettleAmt.TabIndex = 1333282
        Me.lblRefSettleAmt.Text = "lblRefSettleAmt"
        '
        'calcRefSettleAmt
        '
        Me.calcRefSettleAmt.Enabled = False
        Me.calcRefSettleAmt.Location = New System.Drawing.Point(974, 9)
        Me.calcRefSettleAmt.Margin = New System.Windows.Forms.Padding(5, 6, 5, 6)
        Me.calcRefSettleAmt.Name = "calcRefSettleAmt"
        Me.calcRefSettleAmt.Properties.Appearance.BackColor = System.Drawing.Color.White
        Me.calcRefSettleAmt.Properties.Appearance.Options.UseBackColor = True
        Me.calcRefSettleAmt.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.calcRefSettleAmt.Properties.DisplayFormat.FormatString = "##,###,##0;[Red](##,###,##0)"
        Me.calcRefSettleAmt.Properties.DisplayFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.calcRefSettleAmt.Properties.EditFormat.FormatString = "##,###,##0;[Red](##,###,##0)"
        Me.calcRefSettleAmt.Properties.EditFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.calcRefSettleAmt.Properties.Mask.EditMask = "n2"
        Me.calcRefSettleAmt.Properties.Mask.UseMaskAsDisplayFormat = True
        Me.calcRefSettleAmt.Size = New System.Drawing.Size(336, 40)
        Me.calcRefSettleAmt.TabIndex = 1333281
        '
        'lblListRefPrice
        '
        Me.lblListRefPrice.Location = New System.Drawing.Point(21, 11)
        Me.lblListRefPrice.Margin = New System.Windows.Forms.Padding(5, 6, 5, 6)
        Me.lblListRefPrice.Name = "lblListRefPrice"
        Me.lblListRefPrice.Size = New System.Drawing.Size(130, 25)
        Me.lblListRefPrice.TabIndex = 1333266
        Me.lblListRefPrice.Text = "lblListRefPrice"
        '
        'CalcListRefPrice
        '
        Me.CalcListRefPrice.Location = New System.Drawing.Point(278, 6)
        Me.CalcListRefPrice.Margin = New System.Windows.Forms.Padding(5, 6, 5, 6)
        Me.CalcListRefPrice.Name = "CalcListRefPrice"
        Me.CalcListRefPrice.Properties.Appearance.BackColor = System.Drawing.Color.LightGoldenrodYellow
        Me.CalcListRefPrice.Properties.Appearance.Options.UseBackColor = True
        Me.CalcListRefPrice.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.CalcListRefPrice.Properties.DisplayFormat.FormatString = "#,####0.000000;(#,####0.000000)"
        Me.CalcListRefPrice.Properties.DisplayFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.CalcListRefPrice.Properties.Mask.EditMask = "n12"
        Me.CalcListRefPrice.Size = New System.Drawing.Size(336, 40)
        Me.CalcListRefPrice.TabIndex = 15
        ConditionValidationRule13.ConditionOperator = DevExpress.XtraEditors.DXErrorProvider.ConditionOperator.Greater
        ConditionValidationRule13.ErrorText = "This value is not valid"
        ConditionValidationRule13.Value1 = New Decimal(New Integer() {0, 0, 0, 0})
        Me.dvpFWDOpen.SetValidationRule(Me.CalcListRefPrice, ConditionValidationRule13)
        ConditionValidationRule19.ConditionOperator = DevExpress.XtraEditors.DXErrorProvider.ConditionOperator.Greater
        ConditionValidationRule19.ErrorText = "This value is not valid"
        ConditionValidationRule19.Value1 = New Decimal(New Integer() {0, 0, 0, 0})
        Me.dvpFWDWSOpen.SetValidationRule(Me.CalcListRefPrice, ConditionValidationRule19)
        '
        'chkOvrRefPrice
        '
        Me.chkOvrRefPrice.Location = New System.Drawing.Point(623, 5)
        Me.chkOvrRefPrice.Name = "chkOvrRefPrice"
        Me.chkOvrRefPrice.Properties.Caption = ""
        Me.chkOvrRefPrice.Size = New System.Drawing.Size(150, 36)
        Me.chkOvrRefPrice.TabIndex = 1333283
        '
        'pcExRateBnk
        '
        Me.pcExRateBnk.BorderStyle = DevExpress.XtraEditors.Controls.BorderStyles.NoBorder
        Me.pcExRateBnk.Controls.Add(Me.lblSettleBank)
        Me.pcExRateBnk.Controls.Add(Me.lblExRateBnk)
        Me.pcExRateBnk.Controls.Add(Me.CalcSettleBnkAmt)
        Me.pcExRateBnk.Controls.Add(Me.CalcExRateBnk)
        Me.pcExRateBnk.Location = New System.Drawing.Point(1390, 662)
        Me.pcExRateBnk.Margin = New System.Windows.Forms.Padding(5, 6, 5, 6)
        Me.pcExRateBnk.Name = "pcExRateBnk"
        Me.pcExRateBnk.Size = New System.Drawing.Size(638, 100)
        Me.pcExRateBnk.TabIndex = 1333283
        '
        'lblSettleBank
        '
        Me.lblSettleBank.Location = New System.Drawing.Point(22, 53)
        Me.lblSettleBank.Margin = New System.Windows.Forms.Padding(5, 6, 5, 6)
        Me.lblSettleBank.Name = "lblSettleBank"
        Me.lblSettleBank.Size = New System.Drawing.Size(122, 25)
        Me.lblSettleBank.TabIndex = 1333267
        Me.lblSettleBank.Text = "lblSettleBank"
        '
        'lblExRateBnk
        '
        Me.lblExRateBnk.Location = New System.Drawing.Point(22, 9)
        Me.lblExRateBnk.Margin = New System.Windows.Forms.Padding(5, 6, 5, 6)
        Me.lblExRateBnk.Name = "lblExRateBnk"
        Me.lblExRateBnk.Size = New System.Drawing.Size(122, 25)
        Me.lblExRateBnk.TabIndex = 133214
        Me.lblExRateBnk.Text = "lblExRateBnk"
        '
        'CalcSettleBnkAmt
        '
        Me.CalcSettleBnkAmt.Location = New System.Drawing.Point(278, 48)
        Me.CalcSettleBnkAmt.Margin = New System.Windows.Forms.Padding(5, 6, 5, 6)
        Me.CalcSettleBnkAmt.Name = "CalcSettleBnkAmt"
        Me.CalcSettleBnkAmt.Properties.Appearance.BackColor = System.Drawing.Color.White
        Me.CalcSettleBnkAmt.Properties.Appearance.Options.UseBackColor = True
        Me.CalcSettleBnkAmt.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.CalcSettleBnkAmt.Properties.DisplayFormat.FormatString = "##,###,##0;[Red](##,###,##0)"
        Me.CalcSettleBnkAmt.Properties.DisplayFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.CalcSettleBnkAmt.Properties.Mask.EditMask = "n2"
        Me.CalcSettleBnkAmt.Properties.Mask.UseMaskAsDisplayFormat = True
        Me.CalcSettleBnkAmt.Size = New System.Drawing.Size(336, 40)
        Me.CalcSettleBnkAmt.TabIndex = 18
        '
        'CalcExRateBnk
        '
        Me.CalcExRateBnk.Location = New System.Drawing.Point(278, 8)
        Me.CalcExRateBnk.Margin = New System.Windows.Forms.Padding(5, 6, 5, 6)
        Me.CalcExRateBnk.Name = "CalcExRateBnk"
        Me.CalcExRateBnk.Properties.Appearance.BackColor = System.Drawing.Color.LightGoldenrodYellow
        Me.CalcExRateBnk.Properties.Appearance.Options.UseBackColor = True
        Me.CalcExRateBnk.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.CalcExRateBnk.Properties.DisplayFormat.FormatString = "#,####0.000000;(#,####0.000000)"
        Me.CalcExRateBnk.Properties.DisplayFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.CalcExRateBnk.Properties.Mask.EditMask = "n8"
        Me.CalcExRateBnk.Size = New System.Drawing.Size(336, 40)
        Me.CalcExRateBnk.TabIndex = 17
        ConditionValidationRule20.ConditionOperator = DevExpress.XtraEditors.DXErrorProvider.ConditionOperator.Greater
        ConditionValidationRule20.ErrorText = "This value is not valid"
        ConditionValidationRule20.Value1 = New Decimal(New Integer() {0, 0, 0, 0})
        Me.dvpFWDWSClose.SetValidationRule(Me.CalcExRateBnk, ConditionValidationRule20)
        '
        'txtHedgeCur
        '
        Me.txtHedgeCur.Enabled = False
        Me.txtHedgeCur.Location = New System.Drawing.Point(204, 572)
        Me.txtHedgeCur.Margin = New System.Windows.Forms.Padding(5, 6, 5, 6)
        Me.txtHedgeCur.Name = "txtHedgeCur"
        Me.txtHedgeCur.Size = New System.Drawing.Size(72, 40)
        Me.txtHedgeCur.TabIndex = 1333263
        '
        'txtMasterBuyID
        '
        Me.txtMasterBuyID.Location = New System.Drawing.Point(2038, 619)
        Me.txtMasterBuyID.Margin = New System.Windows.Forms.Padding(5, 6, 5, 6)
        Me.txtMasterBuyID.Name = "txtMasterBuyID"
        Me.txtMasterBuyID.Size = New System.Drawing.Size(339, 40)
        Me.txtMasterBuyID.TabIndex = 1333260
        Me.txtMasterBuyID.Visible = False
        '
        'dtpFixDate
        '
        Me.dtpFixDate.EditValue = Nothing
        Me.dtpFixDate.Location = New System.Drawing.Point(286, 381)
        Me.dtpFixDate.Margin = New System.Windows.Forms.Padding(5, 6, 5, 6)
        Me.dtpFixDate.Name = "dtpFixDate"
        Me.dtpFixDate.Properties.Appearance.BackColor = System.Drawing.Color.LightGoldenrodYellow
        Me.dtpFixDate.Properties.Appearance.Options.UseBackColor = True
        Me.dtpFixDate.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.dtpFixDate.Properties.CalendarTimeProperties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.dtpFixDate.Properties.DisplayFormat.FormatString = "dd-MMM-yyyy"
        Me.dtpFixDate.Properties.DisplayFormat.FormatType = DevExpress.Utils.FormatType.DateTime
        Me.dtpFixDate.Properties.Mask.EditMask = "dd-MMM-yyyy"
        Me.dtpFixDate.Size = New System.Drawing.Size(336, 40)
        Me.dtpFixDate.TabIndex = 8
        ConditionValidationRule23.ConditionOperator = DevExpress.XtraEditors.DXErrorProvider.ConditionOperator.IsNotBlank
        ConditionValidationRule23.ErrorText = "This value is not valid"
        Me.dvpFWDOpen.SetValidationRule(Me.dtpFixDate, ConditionValidationRule23)
        ConditionValidationRule25.ConditionOperator = DevExpress.XtraEditors.DXErrorProvider.ConditionOperator.IsNotBlank
        ConditionValidationRule25.ErrorText = "This value is not valid"
        Me.dvpFWDWSOpen.SetValidationRule(Me.dtpFixDate, ConditionValidationRule25)
        '
        'lblFixDate
        '
        Me.lblFixDate.Location = New System.Drawing.Point(29, 386)
        Me.lblFixDate.Margin = New System.Windows.Forms.Padding(5, 6, 5, 6)
        Me.lblFixDate.Name = "lblFixDate"
        Me.lblFixDate.Size = New System.Drawing.Size(91, 25)
        Me.lblFixDate.TabIndex = 1333280
        Me.lblFixDate.Text = "lblFixDate"
        '
        'txtVetoErr
        '
        Me.txtVetoErr.Location = New System.Drawing.Point(1097, 478)
        Me.txtVetoErr.Margin = New System.Windows.Forms.Padding(5, 6, 5, 6)
        Me.txtVetoErr.Name = "txtVetoErr"
        Me.txtVetoErr.Properties.ReadOnly = True
        Me.txtVetoErr.Size = New System.Drawing.Size(219, 40)
        Me.txtVetoErr.TabIndex = 1333278
        '
        'txtVeto
        '
        Me.txtVeto.Location = New System.Drawing.Point(982, 478)
        Me.txtVeto.Margin = New System.Windows.Forms.Padding(5, 6, 5, 6)
        Me.txtVeto.Name = "txtVeto"
        Me.txtVeto.Properties.ReadOnly = True
        Me.txtVeto.Size = New System.Drawing.Size(105, 40)
        Me.txtVeto.TabIndex = 1333277
        '
        'lblVetoPass
        '
        Me.lblVetoPass.Location = New System.Drawing.Point(687, 483)
        Me.lblVetoPass.Margin = New System.Windows.Forms.Padding(5, 6, 5, 6)
        Me.lblVetoPass.Name = "lblVetoPass"
        Me.lblVetoPass.Size = New System.Drawing.Size(105, 25)
        Me.lblVetoPass.TabIndex = 1333276
        Me.lblVetoPass.Text = "lblVetoPass"
        '
        'pcRemarks
        '
        Me.pcRemarks.BorderStyle = DevExpress.XtraEditors.Controls.BorderStyles.NoBorder
        Me.pcRemarks.Controls.Add(Me.txtValCode)
        Me.pcRemarks.Controls.Add(Me.lblValCode)
        Me.pcRemarks.Controls.Add(Me.txtHedgeTagKey)
        Me.pcRemarks.Controls.Add(Me.lblHedgeTagKey)
        Me.pcRemarks.Controls.Add(Me.lblRemarks)
        Me.pcRemarks.Controls.Add(Me.rtbRemarks)
        Me.pcRemarks.Location = New System.Drawing.Point(9, 814)
        Me.pcRemarks.Margin = New System.Windows.Forms.Padding(5, 6, 5, 6)
        Me.pcRemarks.Name = "pcRemarks"
        Me.pcRemarks.Size = New System.Drawing.Size(1353, 189)
        Me.pcRemarks.TabIndex = 23
        '
        'txtValCode
        '
        Me.txtValCode.Location = New System.Drawing.Point(278, 16)
        Me.txtValCode.Margin = New System.Windows.Forms.Padding(5, 6, 5, 6)
        Me.txtValCode.Name = "txtValCode"
        Me.txtValCode.Properties.Appearance.BackColor = System.Drawing.Color.LightGoldenrodYellow
        Me.txtValCode.Properties.Appearance.Options.UseBackColor = True
        Me.txtValCode.Size = New System.Drawing.Size(585, 40)
        Me.txtValCode.TabIndex = 24
        ConditionValidationRule26.ConditionOperator = DevExpress.XtraEditors.DXErrorProvider.ConditionOperator.IsNotBlank
        ConditionValidationRule26.ErrorText = "This value is not valid"
        Me.dvpFWDOpen.SetValidationRule(Me.txtValCode, ConditionValidationRule26)
        '
        'lblValCode
        '
        Me.lblValCode.Location = New System.Drawing.Point(22, 20)
        Me.lblValCode.Margin = New System.Windows.Forms.Padding(5, 6, 5, 6)
        Me.lblValCode.Name = "lblValCode"
        Me.lblValCode.Size = New System.Drawing.Size(98, 25)
        Me.lblValCode.TabIndex = 1333261
        Me.lblValCode.Text = "lblValCode"
        '
        'txtHedgeTagKey
        '
        Me.txtHedgeTagKey.Location = New System.Drawing.Point(274, 133)
        Me.txtHedgeTagKey.Margin = New System.Windows.Forms.Padding(5, 6, 5, 6)
        Me.txtHedgeTagKey.Name = "txtHedgeTagKey"
        Me.txtHedgeTagKey.Size = New System.Drawing.Size(339, 40)
        Me.txtHedgeTagKey.TabIndex = 26
        '
        'lblHedgeTagKey
        '
        Me.lblHedgeTagKey.Location = New System.Drawing.Point(22, 138)
        Me.lblHedgeTagKey.Margin = New System.Windows.Forms.Padding(5, 6, 5, 6)
        Me.lblHedgeTagKey.Name = "lblHedgeTagKey"
        Me.lblHedgeTagKey.Size = New System.Drawing.Size(150, 25)
        Me.lblHedgeTagKey.TabIndex = 1333259
        Me.lblHedgeTagKey.Text = "lblHedgeTagKey"
        '
        'lblRemarks
        '
        Me.lblRemarks.Location = New System.Drawing.Point(22, 83)
        Me.lblRemarks.Margin = New System.Windows.Forms.Padding(5, 6, 5, 6)
        Me.lblRemarks.Name = "lblRemarks"
        Me.lblRemarks.Size = New System.Drawing.Size(102, 25)
        Me.lblRemarks.TabIndex = 1333258
        Me.lblRemarks.Text = "lblRemarks"
        '
        'rtbRemarks
        '
        Me.rtbRemarks.Location = New System.Drawing.Point(274, 56)
        Me.rtbRemarks.Margin = New System.Windows.Forms.Padding(5, 6, 5, 6)
        Me.rtbRemarks.Name = "rtbRemarks"
        Me.rtbRemarks.Size = New System.Drawing.Size(849, 65)
        Me.rtbRemarks.TabIndex = 25
        Me.rtbRemarks.Text = ""
        '
        'chkAutoSettle
        '
        Me.chkAutoSettle.Location = New System.Drawing.Point(365, 772)
        Me.chkAutoSettle.Margin = New System.Windows.Forms.Padding(5, 6, 5, 6)
        Me.chkAutoSettle.Name = "chkAutoSettle"
        Me.chkAutoSettle.Properties.Caption = "chkAutoSettle"
        Me.chkAutoSettle.Size = New System.Drawing.Size(225, 36)
        Me.chkAutoSettle.TabIndex = 22
        '
        'gcReferencePrice
        '
        Me.gcReferencePrice.AppearanceCaption.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.gcReferencePrice.AppearanceCaption.Options.UseFont = True
        Me.gcReferencePrice.Controls.Add(Me.lblFwdPointClient)
        Me.gcReferencePrice.Controls.Add(Me.CalcFwdPtClient)
        Me.gcReferencePrice.Controls.Add(Me.CalcFwdPointBnk)
        Me.gcReferencePrice.Controls.Add(Me.lblFwdPointBnk)
        Me.gcReferencePrice.Location = New System.Drawing.Point(665, 19)
        Me.gcReferencePrice.Margin = New System.Windows.Forms.Padding(5, 6, 5, 6)
        Me.gcReferencePrice.Name = "gcReferencePrice"
        Me.gcReferencePrice.Size = New System.Drawing.Size(696, 147)
        Me.gcReferencePrice.TabIndex = 1333275
        Me.gcReferencePrice.Text = "gcReferencePrice"
        '
        'lblFwdPointClient
        '
        Me.lblFwdPointClient.Location = New System.Drawing.Point(22, 56)
        Me.lblFwdPointClient.Margin = New System.Windows.Forms.Padding(5, 6, 5, 6)
        Me.lblFwdPointClient.Name = "lblFwdPointClient"
        Me.lblFwdPointClient.Size = New System.Drawing.Size(161, 25)
        Me.lblFwdPointClient.TabIndex = 1333264
        Me.lblFwdPointClient.Text = "lblFwdPointClient"
        '
        'CalcFwdPtClient
        '
        Me.CalcFwdPtClient.Location = New System.Drawing.Point(317, 52)
        Me.CalcFwdPtClient.Margin = New System.Windows.Forms.Padding(5, 6, 5, 6)
        Me.CalcFwdPtClient.Name = "CalcFwdPtClient"
        Me.CalcFwdPtClient.Properties.Appearance.BackColor = System.Drawing.Color.LightGoldenrodYellow
        Me.CalcFwdPtClient.Properties.Appearance.Options.UseBackColor = True
        Me.CalcFwdPtClient.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.CalcFwdPtClient.Properties.DisplayFormat.FormatString = "#,##0.0000;(#,##0.0000)"
        Me.CalcFwdPtClient.Properties.DisplayFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.CalcFwdPtClient.Properties.Mask.EditMask = "n6"
        Me.CalcFwdPtClient.Size = New System.Drawing.Size(336, 40)
        Me.CalcFwdPtClient.TabIndex = 12
        '
        'CalcFwdPointBnk
        '
        Me.CalcFwdPointBnk.Location = New System.Drawing.Point(315, 95)
        Me.CalcFwdPointBnk.Margin = New System.Windows.Forms.Padding(5, 6, 5, 6)
        Me.CalcFwdPointBnk.Name = "CalcFwdPointBnk"
        Me.CalcFwdPointBnk.Properties.Appearance.BackColor = System.Drawing.Color.LightGoldenrodYellow
        Me.CalcFwdPointBnk.Properties.Appearance.Options.UseBackColor = True
        Me.CalcFwdPointBnk.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.CalcFwdPointBnk.Properties.DisplayFormat.FormatString = "#,##0.0000;(#,##0.0000)"
        Me.CalcFwdPointBnk.Properties.DisplayFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.CalcFwdPointBnk.Properties.Mask.EditMask = "n6"
        Me.CalcFwdPointBnk.Size = New System.Drawing.Size(336, 40)
        Me.CalcFwdPointBnk.TabIndex = 22
        '
        'lblFwdPointBnk
        '
        Me.lblFwdPointBnk.Location = New System.Drawing.Point(22, 100)
        Me.lblFwdPointBnk.Margin = New System.Windows.Forms.Padding(5, 6, 5, 6)
        Me.lblFwdPointBnk.Name = "lblFwdPointBnk"
        Me.lblFwdPointBnk.Size = New System.Drawing.Size(144, 25)
        Me.lblFwdPointBnk.TabIndex = 133213
        Me.lblFwdPointBnk.Text = "lblFwdPointBnk"
        '
        'gcRevDetails
        '
        Me.gcRevDetails.AppearanceCaption.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.gcRevDetails.AppearanceCaption.ForeColor = System.Drawing.Color.Red
        Me.gcRevDetails.AppearanceCaption.Options.UseFont = True
        Me.gcRevDetails.AppearanceCaption.Options.UseForeColor = True
        Me.gcRevDetails.Controls.Add(Me.lblRevDate)
        Me.gcRevDetails.Controls.Add(Me.lblRevAccDate)
        Me.gcRevDetails.Controls.Add(Me.dtpRevDate)
        Me.gcRevDetails.Controls.Add(Me.dtpRevAccDate)
        Me.gcRevDetails.Location = New System.Drawing.Point(1390, 455)
        Me.gcRevDetails.Margin = New System.Windows.Forms.Padding(5, 6, 5, 6)
        Me.gcRevDetails.Name = "gcRevDetails"
        Me.gcRevDetails.Size = New System.Drawing.Size(813, 152)
        Me.gcRevDetails.TabIndex = 23
        Me.gcRevDetails.Text = "gcRevDetails"
        '
        'lblRevDate
        '
        Me.lblRevDate.Location = New System.Drawing.Point(111, 106)
        Me.lblRevDate.Margin = New System.Windows.Forms.Padding(5, 6, 5, 6)
        Me.lblRevDate.Name = "lblRevDate"
        Me.lblRevDate.Size = New System.Drawing.Size(99, 25)
        Me.lblRevDate.TabIndex = 83
        Me.lblRevDate.Text = "lblRevDate"
        '
        'lblRevAccDate
        '
        Me.lblRevAccDate.Location = New System.Drawing.Point(111, 59)
        Me.lblRevAccDate.Margin = New System.Windows.Forms.Padding(5, 6, 5, 6)
        Me.lblRevAccDate.Name = "lblRevAccDate"
        Me.lblRevAccDate.Size = New System.Drawing.Size(132, 25)
        Me.lblRevAccDate.TabIndex = 81
        Me.lblRevAccDate.Text = "lblRevAccDate"
        '
        'dtpRevDate
        '
        Me.dtpRevDate.EditValue = Nothing
        Me.dtpRevDate.EnterMoveNextControl = True
        Me.dtpRevDate.Location = New System.Drawing.Point(317, 100)
        Me.dtpRevDate.Margin = New System.Windows.Forms.Padding(5, 6, 5, 6)
        Me.dtpRevDate.Name = "dtpRevDate"
        Me.dtpRevDate.Properties.Appearance.BackColor = System.Drawing.Color.White
        Me.dtpRevDate.Properties.Appearance.Options.UseBackColor = True
        Me.dtpRevDate.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.dtpRevDate.Properties.CalendarTimeProperties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton()})
        Me.dtpRevDate.Size = New System.Drawing.Size(274, 40)
        Me.dtpRevDate.TabIndex = 25
        '
        'dtpRevAccDate
        '
        Me.dtpRevAccDate.EditValue = Nothing
        Me.dtpRevAccDate.EnterMoveNextControl = True
        Me.dtpRevAccDate.Location = New System.Drawing.Point(317, 53)
        Me.dtpRevAccDate.Margin = New System.Windows.Forms.Padding(5, 6, 5, 6)
        Me.dtpRevAccDate.Name = "dtpRevAccDate"
        Me.dtpRevAccDate.Properties.Appearance.BackColor = System.Drawing.Color.White
        Me.dtpRevAccDate.Properties.Appearance.Options.UseBackColor = True
        Me.dtpRevAccDate.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.dtpRevAccDate.Properties.CalendarTimeProperties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton()})
        Me.dtpRevAccDate.Size = New System.Drawing.Size(274, 40)
        Me.dtpRevAccDate.TabIndex = 24
        '
        'cmbTrnType
        '
        Me.cmbTrnType.EditValue = ""
        Me.cmbTrnType.Location = New System.Drawing.Point(286, 97)
        Me.cmbTrnType.Margin = New System.Windows.Forms.Padding(5, 6, 5, 6)
        Me.cmbTrnType.Name = "cmbTrnType"
        Me.cmbTrnType.Properties.Appearance.BackColor = System.Drawing.Color.LightGreen
        Me.cmbTrnType.Properties.Appearance.ForeColor = System.Drawing.Color.Black
        Me.cmbTrnType.Properties.Appearance.Options.UseBackColor = True
        Me.cmbTrnType.Properties.Appearance.Options.UseForeColor = True
        Me.cmbTrnType.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.cmbTrnType.Size = New System.Drawing.Size(336, 40)
        Me.cmbTrnType.TabIndex = 2
        '
        'lblTrnType
        '
        Me.lblTrnType.Location = New System.Drawing.Point(29, 103)
        Me.lblTrnType.Margin = New System.Windows.Forms.Padding(5, 6, 5, 6)
        Me.lblTrnType.Name = "lblTrnType"
        Me.lblTrnType.Size = New System.Drawing.Size(99, 25)
        Me.lblTrnType.TabIndex = 1333272
        Me.lblTrnType.Text = "lblTrnType"
        '
        'rgOpenClose
        '
        Me.rgOpenClose.EditValue = False
        Me.rgOpenClose.Location = New System.Drawing.Point(29, 19)
        Me.rgOpenClose.Margin = New System.Windows.Forms.Padding(5, 6, 5, 6)
        Me.rgOpenClose.Name = "rgOpenClose"
        Me.rgOpenClose.Properties.AccessibleRole = System.Windows.Forms.AccessibleRole.ButtonDropDownGrid
        Me.rgOpenClose.Properties.Appearance.BackColor = System.Drawing.Color.LightGoldenrodYellow
        Me.rgOpenClose.Properties.Appearance.Options.UseBackColor = True
        Me.rgOpenClose.Properties.Columns = 2
        Me.rgOpenClose.Properties.Items.AddRange(New DevExpress.XtraEditors.Controls.RadioGroupItem() {New DevExpress.XtraEditors.Controls.RadioGroupItem(False, "Open"), New DevExpress.XtraEditors.Controls.RadioGroupItem(True, "Close")})
        Me.rgOpenClose.Size = New System.Drawing.Size(615, 64)
        Me.rgOpenClose.TabIndex = 1
        '
        'lblAccountingDate
        '
        Me.lblAccountingDate.Location = New System.Drawing.Point(29, 244)
        Me.lblAccountingDate.Margin = New System.Windows.Forms.Padding(5, 6, 5, 6)
        Me.lblAccountingDate.Name = "lblAccountingDate"
        Me.lblAccountingDate.Size = New System.Drawing.Size(169, 25)
        Me.lblAccountingDate.TabIndex = 1333269
        Me.lblAccountingDate.Text = "lblAccountingDate"
        '
        'dtpAccDate
        '
        Me.dtpAccDate.EditValue = Nothing
        Me.dtpAccDate.Location = New System.Drawing.Point(286, 239)
        Me.dtpAccDate.Margin = New System.Windows.Forms.Padding(5, 6, 5, 6)
        Me.dtpAccDate.Name = "dtpAccDate"
        Me.dtpAccDate.Properties.Appearance.BackColor = System.Drawing.Color.LightGoldenrodYellow
        Me.dtpAccDate.Properties.Appearance.Options.UseBackColor = True
        Me.dtpAccDate.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.dtpAccDate.Properties.CalendarTimeProperties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.dtpAccDate.Properties.DisplayFormat.FormatString = "dd-MMM-yyyy"
        Me.dtpAccDate.Properties.DisplayFormat.FormatType = DevExpress.Utils.FormatType.DateTime
        Me.dtpAccDate.Properties.EditFormat.FormatString = "dd-MMM-yyyy"
        Me.dtpAccDate.Properties.EditFormat.FormatType = DevExpress.Utils.FormatType.DateTime
        Me.dtpAccDate.Size = New System.Drawing.Size(336, 40)
        Me.dtpAccDate.TabIndex = 5
        ConditionValidationRule27.ConditionOperator = DevExpress.XtraEditors.DXErrorProvider.ConditionOperator.IsNotBlank
        ConditionValidationRule27.ErrorText = "This value is not valid"
        Me.dvpFWDOpen.SetValidationRule(Me.dtpAccDate, ConditionValidationRule27)
        ConditionValidationRule32.ConditionOperator = DevExpress.XtraEditors.DXErrorProvider.ConditionOperator.IsNotBlank
        ConditionValidationRule32.ErrorText = "This value is not valid"
        Me.dvpFWDWSOpen.SetValidationRule(Me.dtpAccDate, ConditionValidationRule32)
        '
        'PanelControl2
        '
        Me.PanelControl2.Controls.Add(Me.btnChgValCode)
        Me.PanelControl2.Controls.Add(Me.btnListHolding)
        Me.PanelControl2.Controls.Add(Me.btnNew)
        Me.PanelControl2.Controls.Add(Me.btnSave)
        Me.PanelControl2.Controls.Add(Me.btnEdit)
        Me.PanelControl2.Controls.Add(Me.btnReverse)
        Me.PanelControl2.Dock = System.Windows.Forms.DockStyle.Bottom
        Me.PanelControl2.Location = New System.Drawing.Point(0, 1014)
        Me.PanelControl2.Margin = New System.Windows.Forms.Padding(5, 6, 5, 6)
        Me.PanelControl2.Name = "PanelControl2"
        Me.PanelControl2.Size = New System.Drawing.Size(2579, 133)
        Me.PanelControl2.TabIndex = 28
        '
        'btnChgValCode
        '
        Me.btnChgValCode.Dock = System.Windows.Forms.DockStyle.Left
        Me.btnChgValCode.ImageOptions.Image = My.Resources.Resources.Edit
        Me.btnChgValCode.ImageOptions.Location = DevExpress.XtraEditors.ImageLocation.MiddleCenter
        Me.btnChgValCode.Location = New System.Drawing.Point(3, 3)
        Me.btnChgValCode.Margin = New System.Windows.Forms.Padding(5, 6, 5, 6)
        Me.btnChgValCode.Name = "btnChgValCode"
        Me.btnChgValCode.Size = New System.Drawing.Size(206, 127)
        Me.btnChgValCode.TabIndex = 34
        Me.btnChgValCode.Text = "Change Val. Code"
        '
        'btnListHolding
        '
        Me.btnListHolding.Dock = System.Windows.Forms.DockStyle.Right
        Me.btnListHolding.ImageOptions.Image = My.Resources.Resources.List
        Me.btnListHolding.ImageOptions.Location = DevExpress.XtraEditors.ImageLocation.MiddleCenter
        Me.btnListHolding.Location = New System.Drawing.Point(1546, 3)
        Me.btnListHolding.Margin = New System.Windows.Forms.Padding(5, 6, 5, 6)
        Me.btnListHolding.Name = "btnListHolding"
        Me.btnListHolding.Size = New System.Drawing.Size(206, 127)
        Me.btnListHolding.TabIndex = 32
        Me.btnListHolding.Text = "btnListHolding"
        '
        'btnNew
        '
        Me.btnNew.Dock = System.Windows.Forms.DockStyle.Right
        Me.btnNew.ImageOptions.Image = My.Resources.Resources.Fendaren_New
        Me.btnNew.ImageOptions.Location = DevExpress.XtraEditors.ImageLocation.MiddleCenter
        Me.btnNew.Location = New System.Drawing.Point(1752, 3)
        Me.btnNew.Margin = New System.Windows.Forms.Padding(5, 6, 5, 6)
        Me.btnNew.Name = "btnNew"
        Me.btnNew.Size = New System.Drawing.Size(206, 127)
        Me.btnNew.TabIndex = 29
        Me.btnNew.Text = "btnNew"
        '
        'btnSave
        '
        Me.btnSave.Dock = System.Windows.Forms.DockStyle.Right
        Me.btnSave.ImageOptions.Image = My.Resources.Resources.Fendaren_Save
        Me.btnSave.ImageOptions.Location = DevExpress.XtraEditors.ImageLocation.MiddleCenter
        Me.btnSave.Location = New System.Drawing.Point(1958, 3)
        Me.btnSave.Margin = New System.Windows.Forms.Padding(5, 6, 5, 6)
        Me.btnSave.Name = "btnSave"
        Me.btnSave.Size = New System.Drawing.Size(206, 127)
        Me.btnSave.TabIndex = 30
        Me.btnSave.Text = "btnSave"
        '
        'btnEdit
        '
        Me.btnEdit.Dock = System.Windows.Forms.DockStyle.Right
        Me.btnEdit.ImageOptions.Image = My.Resources.Resources.Edit
        Me.btnEdit.ImageOptions.Location = DevExpress.XtraEditors.ImageLocation.MiddleCenter
        Me.btnEdit.Location = New System.Drawing.Point(2164, 3)
        Me.btnEdit.Margin = New System.Windows.Forms.Padding(5, 6, 5, 6)
        Me.btnEdit.Name = "btnEdit"
        Me.btnEdit.Size = New System.Drawing.Size(206, 127)
        Me.btnEdit.TabIndex = 31
        Me.btnEdit.Text = "btnEdit"
        '
        'btnReverse
        '
        Me.btnReverse.Dock = System.Windows.Forms.DockStyle.Right
        Me.btnReverse.ImageOptions.Image = My.Resources.Resources.Fendaren_Reverse
        Me.btnReverse.ImageOptions.Location = DevExpress.XtraEditors.ImageLocation.MiddleCenter
        Me.btnReverse.Location = New System.Drawing.Point(2370, 3)
        Me.btnReverse.Margin = New System.Windows.Forms.Padding(5, 6, 5, 6)
        Me.btnReverse.Name = "btnReverse"
        Me.btnReverse.Size = New System.Drawing.Size(206, 127)
        Me.btnReverse.TabIndex = 33
        Me.btnReverse.Text = "btnReverse"
        '
        'pcWSProfit
        '
        Me.pcWSProfit.BorderStyle = DevExpress.XtraEditors.Controls.BorderStyles.NoBorder
        Me.pcWSProfit.Controls.Add(Me.lblWSProfit)
        Me.pcWSProfit.Controls.Add(Me.picError)
        Me.pcWSProfit.Controls.Add(Me.CalcWSProfit)
        Me.pcWSProfit.Location = New System.Drawing.Point(1390, 761)
        Me.pcWSProfit.Margin = New System.Windows.Forms.Padding(5, 6, 5, 6)
        Me.pcWSProfit.Name = "pcWSProfit"
        Me.pcWSProfit.Size = New System.Drawing.Size(813, 72)
        Me.pcWSProfit.TabIndex = 25
        '
        'lblWSProfit
        '
        Me.lblWSProfit.Location = New System.Drawing.Point(17, 19)
        Me.lblWSProfit.Margin = New System.Windows.Forms.Padding(5, 6, 5, 6)
        Me.lblWSProfit.Name = "lblWSProfit"
        Me.lblWSProfit.Size = New System.Drawing.Size(103, 25)
        Me.lblWSProfit.TabIndex = 1333269
        Me.lblWSProfit.Text = "lblWSProfit"
        '
        'picError
        '
        Me.picError.BackColor = System.Drawing.Color.White
        Me.picError.Image = My.Resources.Resources.Fendaren_Cancel
        Me.picError.Location = New System.Drawing.Point(648, 6)
        Me.picError.Margin = New System.Windows.Forms.Padding(5, 6, 5, 6)
        Me.picError.Name = "picError"
        Me.picError.Size = New System.Drawing.Size(69, 59)
        Me.picError.TabIndex = 1333268
        Me.picError.TabStop = False
        Me.picError.Visible = False
        '
        'CalcWSProfit
        '
        Me.CalcWSProfit.Enabled = False
        Me.CalcWSProfit.Location = New System.Drawing.Point(278, 14)
        Me.CalcWSProfit.Margin = New System.Windows.Forms.Padding(5, 6, 5, 6)
        Me.CalcWSProfit.Name = "CalcWSProfit"
        Me.CalcWSProfit.Properties.Appearance.BackColor = System.Drawing.Color.LightSalmon
        Me.CalcWSProfit.Properties.Appearance.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.CalcWSProfit.Properties.Appearance.Options.UseBackColor = True
        Me.CalcWSProfit.Properties.Appearance.Options.UseFont = True
        Me.CalcWSProfit.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.CalcWSProfit.Properties.DisplayFormat.FormatString = "##,###,##0;(##,###,##0)"
        Me.CalcWSProfit.Properties.DisplayFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.CalcWSProfit.Properties.Mask.EditMask = "n2"
        Me.CalcWSProfit.Properties.Mask.UseMaskAsDisplayFormat = True
        Me.CalcWSProfit.Size = New System.Drawing.Size(338, 42)
        ToolTipTitleItem2.Text = "Profit"
        ToolTipItem2.LeftIndent = 6
        ToolTipItem2.Text = "Profit will be display automatically."
        SuperToolTip2.Items.Add(ToolTipTitleItem2)
        SuperToolTip2.Items.Add(ToolTipItem2)
        Me.CalcWSProfit.SuperTip = SuperToolTip2
        Me.CalcWSProfit.TabIndex = 26
        '
        'lblFaceValue
        '
        Me.lblFaceValue.Location = New System.Drawing.Point(29, 577)
        Me.lblFaceValue.Margin = New System.Windows.Forms.Padding(5, 6, 5, 6)
        Me.lblFaceValue.Name = "lblFaceValue"
        Me.lblFaceValue.Size = New System.Drawing.Size(117, 25)
        Me.lblFaceValue.TabIndex = 1333262
        Me.lblFaceValue.Text = "lblFaceValue"
        '
        'cmbFundCode
        '
        Me.cmbFundCode.Location = New System.Drawing.Point(286, 147)
        Me.cmbFundCode.Margin = New System.Windows.Forms.Padding(5, 6, 5, 6)
        Me.cmbFundCode.Name = "cmbFundCode"
        Me.cmbFundCode.Properties.Appearance.BackColor = System.Drawing.Color.LightGoldenrodYellow
        Me.cmbFundCode.Properties.Appearance.Options.UseBackColor = True
        Me.cmbFundCode.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo), New DevExpress.XtraEditors.Controls.EditorButton()})
        Me.cmbFundCode.Properties.DropDownRows = 8
        Me.cmbFundCode.Properties.ExportMode = DevExpress.XtraEditors.Repository.ExportMode.DisplayText
        Me.cmbFundCode.Properties.HotTrackItems = False
        Me.cmbFundCode.Properties.NullText = ""
        Me.cmbFundCode.Properties.SearchMode = DevExpress.XtraEditors.Controls.SearchMode.OnlyInPopup
        Me.cmbFundCode.Properties.ShowDropDown = DevExpress.XtraEditors.Controls.ShowDropDown.Never
        Me.cmbFundCode.Properties.TextEditStyle = DevExpress.XtraEditors.Controls.TextEditStyles.Standard
        Me.cmbFundCode.Size = New System.Drawing.Size(336, 40)
        ToolTipItem3.Text = vbCrLf
        SuperToolTip3.Items.Add(ToolTipItem3)
        Me.cmbFundCode.SuperTip = SuperToolTip3
        Me.cmbFundCode.TabIndex = 3
        ConditionValidationRule28.ConditionOperator = DevExpress.XtraEditors.DXErrorProvider.ConditionOperator.IsNotBlank
        ConditionValidationRule28.ErrorText = "This value is not valid"
        Me.dvpFWDOpen.SetValidationRule(Me.cmbFundCode, ConditionValidationRule28)
        ConditionValidationRule29.ConditionOperator = DevExpress.XtraEditors.DXErrorProvider.ConditionOperator.IsNotBlank
        ConditionValidationRule29.ErrorText = "This value is not valid"
        Me.dvpFWDWSOpen.SetValidationRule(Me.cmbFundCode, ConditionValidationRule29)
        '
        'CalcFaceValue
        '
        Me.CalcFaceValue.Location = New System.Drawing.Point(286, 572)
        Me.CalcFaceValue.Margin = New System.Windows.Forms.Padding(5, 6, 5, 6)
        Me.CalcFaceValue.Name = "CalcFaceValue"
        Me.CalcFaceValue.Properties.Appearance.BackColor = System.Drawing.Color.LightGoldenrodYellow
        Me.CalcFaceValue.Properties.Appearance.Options.UseBackColor = True
        Me.CalcFaceValue.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.CalcFaceValue.Properties.DisplayFormat.FormatString = "##,###,##0;[Red](##,###,##0)"
        Me.CalcFaceValue.Properties.DisplayFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.CalcFaceValue.Properties.EditFormat.FormatString = "##,###,##0;[Red](##,###,##0)"
        Me.CalcFaceValue.Properties.EditFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.CalcFaceValue.Properties.Mask.EditMask = "n2"
        Me.CalcFaceValue.Properties.Mask.UseMaskAsDisplayFormat = True
        Me.CalcFaceValue.Size = New System.Drawing.Size(336, 40)
        Me.CalcFaceValue.TabIndex = 11
        ConditionValidationRule33.ConditionOperator = DevExpress.XtraEditors.DXErrorProvider.ConditionOperator.NotEquals
        ConditionValidationRule33.ErrorText = "This value is not valid"
        ConditionValidationRule33.Value1 = 0.0R
        Me.dvpFWDOpen.SetValidationRule(Me.CalcFaceValue, ConditionValidationRule33)
        ConditionValidationRule34.ConditionOperator = DevExpress.XtraEditors.DXErrorProvider.ConditionOperator.NotEquals
        ConditionValidationRule34.ErrorText = "This value is not valid"
        ConditionValidationRule34.Value1 = 0.0R
        Me.dvpFWDWSOpen.SetValidationRule(Me.CalcFaceValue, ConditionValidationRule34)
        '
        'gcRelatedInfo
        '
        Me.gcRelatedInfo.AppearanceCaption.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.gcRelatedInfo.AppearanceCaption.Options.UseFont = True
        Me.gcRelatedInfo.Controls.Add(Me.pcClientInfo)
        Me.gcRelatedInfo.Controls.Add(Me.PanelControl7)
        Me.gcRelatedInfo.Controls.Add(Me.PanelControl3)
        Me.gcRelatedInfo.Location = New System.Drawing.Point(1390, 6)
        Me.gcRelatedInfo.Margin = New System.Windows.Forms.Padding(5, 6, 5, 6)
        Me.gcRelatedInfo.Name = "gcRelatedInfo"
        Me.gcRelatedInfo.Size = New System.Drawing.Size(977, 436)
        Me.gcRelatedInfo.TabIndex = 133369
        Me.gcRelatedInfo.Text = "gcRelatedInfo"
        '
        'pcClientInfo
        '
        Me.pcClientInfo.Controls.Add(Me.lblClientRegion)
        Me.pcClientInfo.Controls.Add(Me.lblClientType)
        Me.pcClientInfo.Controls.Add(Me.txtClientType)
        Me.pcClientInfo.Controls.Add(Me.txtClientRegion)
        Me.pcClientInfo.Location = New System.Drawing.Point(22, 239)
        Me.pcClientInfo.Margin = New System.Windows.Forms.Padding(5, 6, 5, 6)
        Me.pcClientInfo.Name = "pcClientInfo"
        Me.pcClientInfo.Size = New System.Drawing.Size(946, 111)
        Me.pcClientInfo.TabIndex = 1333270
        '
        'lblClientRegion
        '
        Me.lblClientRegion.Location = New System.Drawing.Point(33, 67)
        Me.lblClientRegion.Margin = New System.Windows.Forms.Padding(5, 6, 5, 6)
        Me.lblClientRegion.Name = "lblClientRegion"
        Me.lblClientRegion.Size = New System.Drawing.Size(139, 25)
        Me.lblClientRegion.TabIndex = 1333227
        Me.lblClientRegion.Text = "lblClientRegion"
        '
        'lblClientType
        '
        Me.lblClientType.Location = New System.Drawing.Point(33, 17)
        Me.lblClientType.Margin = New System.Windows.Forms.Padding(5, 6, 5, 6)
        Me.lblClientType.Name = "lblClientType"
        Me.lblClientType.Size = New System.Drawing.Size(120, 25)
        Me.lblClientType.TabIndex = 1333226
        Me.lblClientType.Text = "lblClientType"
        '
        'txtClientType
        '
        Me.txtClientType.Location = New System.Drawing.Point(218, 11)
        Me.txtClientType.Margin = New System.Windows.Forms.Padding(5, 6, 5, 6)
        Me.txtClientType.Name = "txtClientType"
        Me.txtClientType.Properties.ReadOnly = True
        Me.txtClientType.Size = New System.Drawing.Size(273, 40)
        Me.txtClientType.TabIndex = 33
        '
        'txtClientRegion
        '
        Me.txtClientRegion.Location = New System.Drawing.Point(218, 61)
        Me.txtClientRegion.Margin = New System.Windows.Forms.Padding(5, 6, 5, 6)
        Me.txtClientRegion.Name = "txtClientRegion"
        Me.txtClientRegion.Properties.ReadOnly = True
        Me.txtClientRegion.Size = New System.Drawing.Size(273, 40)
        Me.txtClientRegion.TabIndex = 34
        '
        'PanelControl7
        '
        Me.PanelControl7.Controls.Add(Me.lblOpenRefNo)
        Me.PanelControl7.Controls.Add(Me.txtOpenRefNo)
        Me.PanelControl7.Controls.Add(Me.chkValCode)
        Me.PanelControl7.Controls.Add(Me.txtParcelID)
        Me.PanelControl7.Controls.Add(Me.txtRefNo)
        Me.PanelControl7.Controls.Add(Me.txtMasterID)
        Me.PanelControl7.Controls.Add(Me.lblRefNo)
        Me.PanelControl7.Controls.Add(Me.txtGroupID)
        Me.PanelControl7.Controls.Add(Me.lblDealNo)
        Me.PanelControl7.Controls.Add(Me.txtDealer)
        Me.PanelControl7.Controls.Add(Me.lblDealer)
        Me.PanelControl7.Location = New System.Drawing.Point(22, 47)
        Me.PanelControl7.Margin = New System.Windows.Forms.Padding(5, 6, 5, 6)
        Me.PanelControl7.Name = "PanelControl7"
        Me.PanelControl7.Size = New System.Drawing.Size(946, 191)
        Me.PanelControl7.TabIndex = 53
        '
        'lblOpenRefNo
        '
        Me.lblOpenRefNo.Location = New System.Drawing.Point(33, 148)
        Me.lblOpenRefNo.Margin = New System.Windows.Forms.Padding(5, 3, 5, 3)
        Me.lblOpenRefNo.Name = "lblOpenRefNo"
        Me.lblOpenRefNo.Size = New System.Drawing.Size(128, 25)
        Me.lblOpenRefNo.TabIndex = 1333286
        Me.lblOpenRefNo.Text = "lblOpenRefNo"
        '
        'txtOpenRefNo
        '
        Me.txtOpenRefNo.Enabled = False
        Me.txtOpenRefNo.Location = New System.Drawing.Point(219, 144)
        Me.txtOpenRefNo.Margin = New System.Windows.Forms.Padding(5, 3, 5, 3)
        Me.txtOpenRefNo.Name = "txtOpenRefNo"
        Me.txtOpenRefNo.Size = New System.Drawing.Size(271, 40)
        Me.txtOpenRefNo.TabIndex = 1333285
        Me.txtOpenRefNo.Visible = False
        '
        'chkValCode
        '
        Me.chkValCode.Location = New System.Drawing.Point(513, 106)
        Me.chkValCode.Margin = New System.Windows.Forms.Padding(5)
        Me.chkValCode.Name = "chkValCode"
        Me.chkValCode.Properties.Caption = "chkValCode"
        Me.chkValCode.Size = New System.Drawing.Size(233, 36)
        Me.chkValCode.TabIndex = 32
        '
        'txtParcelID
        '
        Me.txtParcelID.Location = New System.Drawing.Point(513, 17)
        Me.txtParcelID.Margin = New System.Windows.Forms.Padding(5, 6, 5, 6)
        Me.txtParcelID.Name = "txtParcelID"
        Me.txtParcelID.Properties.ReadOnly = True
        Me.txtParcelID.Size = New System.Drawing.Size(273, 40)
        Me.txtParcelID.TabIndex = 28
        Me.txtParcelID.Visible = False
        '
        'txtRefNo
        '
        Me.txtRefNo.Location = New System.Drawing.Point(218, 105)
        Me.txtRefNo.Margin = New System.Windows.Forms.Padding(5, 3, 5, 3)
        Me.txtRefNo.Name = "txtRefNo"
        Me.txtRefNo.Size = New System.Drawing.Size(273, 40)
        Me.txtRefNo.TabIndex = 31
        '
        'txtMasterID
        '
        Me.txtMasterID.Location = New System.Drawing.Point(513, 61)
        Me.txtMasterID.Margin = New System.Windows.Forms.Padding(5, 6, 5, 6)
        Me.txtMasterID.Name = "txtMasterID"
        Me.txtMasterID.Properties.ReadOnly = True
        Me.txtMasterID.Size = New System.Drawing.Size(273, 40)
        Me.txtMasterID.TabIndex = 30
        Me.txtMasterID.Visible = False
        '
        'lblRefNo
        '
        Me.lblRefNo.Location = New System.Drawing.Point(33, 114)
        Me.lblRefNo.Margin = New System.Windows.Forms.Padding(5, 3, 5, 3)
        Me.lblRefNo.Name = "lblRefNo"
        Me.lblRefNo.Size = New System.Drawing.Size(78, 25)
        Me.lblRefNo.TabIndex = 1333282
        Me.lblRefNo.Text = "lblRefNo"
        '
        'txtGroupID
        '
        Me.txtGroupID.Location = New System.Drawing.Point(218, 61)
        Me.txtGroupID.Margin = New System.Windows.Forms.Padding(5, 6, 5, 6)
        Me.txtGroupID.Name = "txtGroupID"
        Me.txtGroupID.Properties.ReadOnly = True
        Me.txtGroupID.Size = New System.Drawing.Size(273, 40)
        Me.txtGroupID.TabIndex = 29
        '
        'lblDealNo
        '
        Me.lblDealNo.Location = New System.Drawing.Point(33, 67)
        Me.lblDealNo.Margin = New System.Windows.Forms.Padding(5, 6, 5, 6)
        Me.lblDealNo.Name = "lblDealNo"
        Me.lblDealNo.Size = New System.Drawing.Size(88, 25)
        Me.lblDealNo.TabIndex = 1333222
        Me.lblDealNo.Text = "lblDealNo"
        '
        'txtDealer
        '
        Me.txtDealer.Location = New System.Drawing.Point(218, 17)
        Me.txtDealer.Margin = New System.Windows.Forms.Padding(5, 6, 5, 6)
        Me.txtDealer.Name = "txtDealer"
        Me.txtDealer.Properties.ReadOnly = True
        Me.txtDealer.Size = New System.Drawing.Size(269, 40)
        Me.txtDealer.TabIndex = 27
        '
        'lblDealer
        '
        Me.lblDealer.Location = New System.Drawing.Point(33, 23)
        Me.lblDealer.Margin = New System.Windows.Forms.Padding(5, 6, 5, 6)
        Me.lblDealer.Name = "lblDealer"
        Me.lblDealer.Size = New System.Drawing.Size(82, 25)
        Me.lblDealer.TabIndex = 203
        Me.lblDealer.Text = "lblDealer"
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
        Me.PanelControl3.Location = New System.Drawing.Point(22, 361)
        Me.PanelControl3.Margin = New System.Windows.Forms.Padding(5, 6, 5, 6)
        Me.PanelControl3.Name = "PanelControl3"
        Me.PanelControl3.Size = New System.Drawing.Size(946, 64)
        Me.PanelControl3.TabIndex = 13333
        '
        'txtCshCP
        '
        Me.txtCshCP.Enabled = False
        Me.txtCshCP.Location = New System.Drawing.Point(622, 11)
        Me.txtCshCP.Margin = New System.Windows.Forms.Padding(5, 6, 5, 6)
        Me.txtCshCP.Name = "txtCshCP"
        Me.txtCshCP.Size = New System.Drawing.Size(201, 40)
        Me.txtCshCP.TabIndex = 133204
        '
        'txtCurr
        '
        Me.txtCurr.Enabled = False
        Me.txtCurr.Location = New System.Drawing.Point(218, 11)
        Me.txtCurr.Margin = New System.Windows.Forms.Padding(5, 6, 5, 6)
        Me.txtCurr.Name = "txtCurr"
        Me.txtCurr.Size = New System.Drawing.Size(99, 40)
        Me.txtCurr.TabIndex = 133204
        '
        'txtCurr1
        '
        Me.txtCurr1.Enabled = False
        Me.txtCurr1.Location = New System.Drawing.Point(351, 11)
        Me.txtCurr1.Margin = New System.Windows.Forms.Padding(5, 6, 5, 6)
        Me.txtCurr1.Name = "txtCurr1"
        Me.txtCurr1.Size = New System.Drawing.Size(99, 40)
        Me.txtCurr1.TabIndex = 133205
        '
        'lblStockCode
        '
        Me.lblStockCode.Location = New System.Drawing.Point(33, 14)
        Me.lblStockCode.Margin = New System.Windows.Forms.Padding(5, 6, 5, 6)
        Me.lblStockCode.Name = "lblStockCode"
        Me.lblStockCode.Size = New System.Drawing.Size(119, 25)
        Me.lblStockCode.TabIndex = 107
        Me.lblStockCode.Text = "lblStockCode"
        '
        'txtCurr2
        '
        Me.txtCurr2.Enabled = False
        Me.txtCurr2.Location = New System.Drawing.Point(490, 11)
        Me.txtCurr2.Margin = New System.Windows.Forms.Padding(5, 6, 5, 6)
        Me.txtCurr2.Name = "txtCurr2"
        Me.txtCurr2.Size = New System.Drawing.Size(99, 40)
        Me.txtCurr2.TabIndex = 133206
        '
        'Label3
        '
        Me.Label3.BackColor = System.Drawing.SystemColors.Control
        Me.Label3.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label3.Location = New System.Drawing.Point(309, 14)
        Me.Label3.Margin = New System.Windows.Forms.Padding(5, 0, 5, 0)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(53, 39)
        Me.Label3.TabIndex = 110
        Me.Label3.Text = "*"
        Me.Label3.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label1
        '
        Me.Label1.BackColor = System.Drawing.SystemColors.Control
        Me.Label1.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label1.Location = New System.Drawing.Point(442, 16)
        Me.Label1.Margin = New System.Windows.Forms.Padding(5, 0, 5, 0)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(53, 39)
        Me.Label1.TabIndex = 108
        Me.Label1.Text = "*"
        Me.Label1.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label2
        '
        Me.Label2.BackColor = System.Drawing.SystemColors.Control
        Me.Label2.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label2.Location = New System.Drawing.Point(579, 16)
        Me.Label2.Margin = New System.Windows.Forms.Padding(5, 0, 5, 0)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(53, 39)
        Me.Label2.TabIndex = 109
        Me.Label2.Text = "*"
        Me.Label2.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lblFundCode
        '
        Me.lblFundCode.Location = New System.Drawing.Point(29, 152)
        Me.lblFundCode.Margin = New System.Windows.Forms.Padding(5, 6, 5, 6)
        Me.lblFundCode.Name = "lblFundCode"
        Me.lblFundCode.Size = New System.Drawing.Size(116, 25)
        Me.lblFundCode.TabIndex = 1333260
        Me.lblFundCode.Text = "lblFundCode"
        '
        'lblCurrencyPair
        '
        Me.lblCurrencyPair.Location = New System.Drawing.Point(29, 478)
        Me.lblCurrencyPair.Margin = New System.Windows.Forms.Padding(5, 6, 5, 6)
        Me.lblCurrencyPair.Name = "lblCurrencyPair"
        Me.lblCurrencyPair.Size = New System.Drawing.Size(142, 25)
        Me.lblCurrencyPair.TabIndex = 1333250
        Me.lblCurrencyPair.Text = "lblCurrencyPair"
        '
        'cmbCurrPair
        '
        Me.cmbCurrPair.Location = New System.Drawing.Point(286, 473)
        Me.cmbCurrPair.Margin = New System.Windows.Forms.Padding(5, 6, 5, 6)
        Me.cmbCurrPair.Name = "cmbCurrPair"
        Me.cmbCurrPair.Properties.Appearance.BackColor = System.Drawing.Color.LightGoldenrodYellow
        Me.cmbCurrPair.Properties.Appearance.Options.UseBackColor = True
        Me.cmbCurrPair.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo), New DevExpress.XtraEditors.Controls.EditorButton(), New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Search)})
        Me.cmbCurrPair.Properties.DropDownRows = 8
        Me.cmbCurrPair.Properties.ExportMode = DevExpress.XtraEditors.Repository.ExportMode.DisplayText
        Me.cmbCurrPair.Properties.HotTrackItems = False
        Me.cmbCurrPair.Properties.NullText = ""
        Me.cmbCurrPair.Properties.SearchMode = DevExpress.XtraEditors.Controls.SearchMode.OnlyInPopup
        Me.cmbCurrPair.Properties.ShowDropDown = DevExpress.XtraEditors.Controls.ShowDropDown.Never
        Me.cmbCurrPair.Properties.TextEditStyle = DevExpress.XtraEditors.Controls.TextEditStyles.Standard
        Me.cmbCurrPair.Size = New System.Drawing.Size(336, 40)
        Me.cmbCurrPair.TabIndex = 10
        ConditionValidationRule30.ConditionOperator = DevExpress.XtraEditors.DXErrorProvider.ConditionOperator.IsNotBlank
        ConditionValidationRule30.ErrorText = "This value is not valid"
        Me.dvpFWDOpen.SetValidationRule(Me.cmbCurrPair, ConditionValidationRule30)
        ConditionValidationRule31.ConditionOperator = DevExpress.XtraEditors.DXErrorProvider.ConditionOperator.IsNotBlank
        ConditionValidationRule31.ErrorText = "This value is not valid"
        Me.dvpFWDWSOpen.SetValidationRule(Me.cmbCurrPair, ConditionValidationRule31)
        '
        'lblCounterParty
        '
        Me.lblCounterParty.Location = New System.Drawing.Point(29, 431)
        Me.lblCounterParty.Margin = New System.Windows.Forms.Padding(5, 6, 5, 6)
        Me.lblCounterParty.Name = "lblCounterParty"
        Me.lblCounterParty.Size = New System.Drawing.Size(144, 25)
        Me.lblCounterParty.TabIndex = 1333248
        Me.lblCounterParty.Text = "lblCounterParty"
        '
        'dtpSpotDate
        '
        Me.dtpSpotDate.EditValue = Nothing
        Me.dtpSpotDate.Location = New System.Drawing.Point(286, 286)
        Me.dtpSpotDate.Margin = New System.Windows.Forms.Padding(5, 6, 5, 6)
        Me.dtpSpotDate.Name = "dtpSpotDate"
        Me.dtpSpotDate.Properties.Appearance.BackColor = System.Drawing.Color.LightGoldenrodYellow
        Me.dtpSpotDate.Properties.Appearance.Options.UseBackColor = True
        Me.dtpSpotDate.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.dtpSpotDate.Properties.CalendarTimeProperties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton()})
        Me.dtpSpotDate.Properties.DisplayFormat.FormatString = "dd-MMM-yyyy"
        Me.dtpSpotDate.Properties.DisplayFormat.FormatType = DevExpress.Utils.FormatType.DateTime
        Me.dtpSpotDate.Properties.EditFormat.FormatString = "dd-MMM-yyyy"
        Me.dtpSpotDate.Properties.EditFormat.FormatType = DevExpress.Utils.FormatType.DateTime
        Me.dtpSpotDate.Size = New System.Drawing.Size(336, 40)
        ToolTipTitleItem3.Text = "Spot Date"
        ToolTipItem4.LeftIndent = 6
        ToolTipItem4.Text = "Please select Spot Date."
        SuperToolTip4.Items.Add(ToolTipTitleItem3)
        SuperToolTip4.Items.Add(ToolTipItem4)
        Me.dtpSpotDate.SuperTip = SuperToolTip4
        Me.dtpSpotDate.TabIndex = 6
        ConditionValidationRule35.ConditionOperator = DevExpress.XtraEditors.DXErrorProvider.ConditionOperator.IsNotBlank
        ConditionValidationRule35.ErrorText = "This value is not valid"
        Me.dvpFWDOpen.SetValidationRule(Me.dtpSpotDate, ConditionValidationRule35)
        ConditionValidationRule36.ConditionOperator = DevExpress.XtraEditors.DXErrorProvider.ConditionOperator.IsNotBlank
        ConditionValidationRule36.ErrorText = "This value is not valid"
        Me.dvpFWDWSOpen.SetValidationRule(Me.dtpSpotDate, ConditionValidationRule36)
        '
        'lblHedgeCurr
        '
        Me.lblHedgeCurr.Location = New System.Drawing.Point(29, 527)
        Me.lblHedgeCurr.Margin = New System.Windows.Forms.Padding(5, 6, 5, 6)
        Me.lblHedgeCurr.Name = "lblHedgeCurr"
        Me.lblHedgeCurr.Size = New System.Drawing.Size(123, 25)
        Me.lblHedgeCurr.TabIndex = 1333255
        Me.lblHedgeCurr.Text = "lblHedgeCurr"
        '
        'lblSettledCurr
        '
        Me.lblSettledCurr.Location = New System.Drawing.Point(687, 527)
        Me.lblSettledCurr.Margin = New System.Windows.Forms.Padding(5, 6, 5, 6)
        Me.lblSettledCurr.Name = "lblSettledCurr"
        Me.lblSettledCurr.Size = New System.Drawing.Size(128, 25)
        Me.lblSettledCurr.TabIndex = 1333251
        Me.lblSettledCurr.Text = "lblSettledCurr"
        '
        'cmbHedgeCurr
        '
        Me.cmbHedgeCurr.Location = New System.Drawing.Point(286, 522)
        Me.cmbHedgeCurr.Margin = New System.Windows.Forms.Padding(5, 6, 5, 6)
        Me.cmbHedgeCurr.Name = "cmbHedgeCurr"
        Me.cmbHedgeCurr.Properties.Appearance.BackColor = System.Drawing.Color.LightGoldenrodYellow
        Me.cmbHedgeCurr.Properties.Appearance.Options.UseBackColor = True
        Me.cmbHedgeCurr.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.cmbHedgeCurr.Size = New System.Drawing.Size(219, 40)
        Me.cmbHedgeCurr.TabIndex = 10
        ConditionValidationRule37.ConditionOperator = DevExpress.XtraEditors.DXErrorProvider.ConditionOperator.IsNotBlank
        ConditionValidationRule37.ErrorText = "This value is not valid"
        Me.dvpFWDOpen.SetValidationRule(Me.cmbHedgeCurr, ConditionValidationRule37)
        ConditionValidationRule38.ConditionOperator = DevExpress.XtraEditors.DXErrorProvider.ConditionOperator.IsNotBlank
        ConditionValidationRule38.ErrorText = "This value is not valid"
        Me.dvpFWDWSOpen.SetValidationRule(Me.cmbHedgeCurr, ConditionValidationRule38)
        '
        'lblSettleDate
        '
        Me.lblSettleDate.Location = New System.Drawing.Point(29, 292)
        Me.lblSettleDate.Margin = New System.Windows.Forms.Padding(5, 6, 5, 6)
        Me.lblSettleDate.Name = "lblSettleDate"
        Me.lblSettleDate.Size = New System.Drawing.Size(118, 25)
        Me.lblSettleDate.TabIndex = 1333247
        Me.lblSettleDate.Text = "lblSettleDate"
        '
        'dtpMaturityDate
        '
        Me.dtpMaturityDate.EditValue = Nothing
        Me.dtpMaturityDate.Location = New System.Drawing.Point(286, 334)
        Me.dtpMaturityDate.Margin = New System.Windows.Forms.Padding(5, 6, 5, 6)
        Me.dtpMaturityDate.Name = "dtpMaturityDate"
        Me.dtpMaturityDate.Properties.Appearance.BackColor = System.Drawing.Color.LightGoldenrodYellow
        Me.dtpMaturityDate.Properties.Appearance.Options.UseBackColor = True
        Me.dtpMaturityDate.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.dtpMaturityDate.Properties.CalendarTimeProperties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.dtpMaturityDate.Properties.DisplayFormat.FormatString = "dd-MMM-yyyy"
        Me.dtpMaturityDate.Properties.DisplayFormat.FormatType = DevExpress.Utils.FormatType.DateTime
        Me.dtpMaturityDate.Properties.EditFormat.FormatString = "dd-MMM-yyyy"
        Me.dtpMaturityDate.Properties.EditFormat.FormatType = DevExpress.Utils.FormatType.DateTime
        Me.dtpMaturityDate.Size = New System.Drawing.Size(336, 40)
        Me.dtpMaturityDate.TabIndex = 7
        CompareAgainstControlValidationRule1.CompareControlOperator = DevExpress.XtraEditors.DXErrorProvider.CompareControlOperator.GreaterOrEqual
        CompareAgainstControlValidationRule1.Control = Me.dtpTradeDate
        CompareAgainstControlValidationRule1.ErrorText = "Maturity Date must be greater than or equal to Trade Date"
        Me.dvpFWDOpen.SetValidationRule(Me.dtpMaturityDate, CompareAgainstControlValidationRule1)
        ConditionValidationRule39.ConditionOperator = DevExpress.XtraEditors.DXErrorProvider.ConditionOperator.IsNotBlank
        ConditionValidationRule39.ErrorText = "This value is not valid"
        Me.dvpFWDWSOpen.SetValidationRule(Me.dtpMaturityDate, ConditionValidationRule39)
        '
        'LblTradeDate
        '
        Me.LblTradeDate.Location = New System.Drawing.Point(29, 197)
        Me.LblTradeDate.Margin = New System.Windows.Forms.Padding(5, 6, 5, 6)
        Me.LblTradeDate.Name = "LblTradeDate"
        Me.LblTradeDate.Size = New System.Drawing.Size(124, 25)
        Me.LblTradeDate.TabIndex = 1333246
        Me.LblTradeDate.Text = "LblTradeDate"
        '
        'lblMaturityDate
        '
        Me.lblMaturityDate.Location = New System.Drawing.Point(29, 341)
        Me.lblMaturityDate.Margin = New System.Windows.Forms.Padding(5, 6, 5, 6)
        Me.lblMaturityDate.Name = "lblMaturityDate"
        Me.lblMaturityDate.Size = New System.Drawing.Size(141, 25)
        Me.lblMaturityDate.TabIndex = 1333252
        Me.lblMaturityDate.Text = "lblMaturityDate"
        '
        'cmbFI
        '
        Me.cmbFI.Location = New System.Drawing.Point(286, 425)
        Me.cmbFI.Margin = New System.Windows.Forms.Padding(5, 6, 5, 6)
        Me.cmbFI.Name = "cmbFI"
        Me.cmbFI.Properties.Appearance.BackColor = System.Drawing.Color.LightGoldenrodYellow
        Me.cmbFI.Properties.Appearance.Options.UseBackColor = True
        Me.cmbFI.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo), New DevExpress.XtraEditors.Controls.EditorButton()})
        Me.cmbFI.Properties.DropDownRows = 8
        Me.cmbFI.Properties.ExportMode = DevExpress.XtraEditors.Repository.ExportMode.DisplayText
        Me.cmbFI.Properties.HotTrackItems = False
        Me.cmbFI.Properties.NullText = ""
        Me.cmbFI.Properties.SearchMode = DevExpress.XtraEditors.Controls.SearchMode.OnlyInPopup
        Me.cmbFI.Properties.ShowDropDown = DevExpress.XtraEditors.Controls.ShowDropDown.Never
        Me.cmbFI.Properties.TextEditStyle = DevExpress.XtraEditors.Controls.TextEditStyles.Standard
        Me.cmbFI.Size = New System.Drawing.Size(336, 40)
        ToolTipTitleItem4.Text = "Bank/Financial Institution"
        ToolTipItem5.LeftIndent = 6
        ToolTipItem5.Text = "Please select Bank/Financial Institution."
        SuperToolTip5.Items.Add(ToolTipTitleItem4)
        SuperToolTip5.Items.Add(ToolTipItem5)
        Me.cmbFI.SuperTip = SuperToolTip5
        Me.cmbFI.TabIndex = 9
        ConditionValidationRule40.ConditionOperator = DevExpress.XtraEditors.DXErrorProvider.ConditionOperator.IsNotBlank
        ConditionValidationRule40.ErrorText = "This value is not valid"
        Me.dvpFWDOpen.SetValidationRule(Me.cmbFI, ConditionValidationRule40)
        ConditionValidationRule41.ConditionOperator = DevExpress.XtraEditors.DXErrorProvider.ConditionOperator.IsNotBlank
        ConditionValidationRule41.ErrorText = "This value is not valid"
        Me.dvpFWDWSOpen.SetValidationRule(Me.cmbFI, ConditionValidationRule41)
        '
        'cmbSettledCurr
        '
        Me.cmbSettledCurr.Location = New System.Drawing.Point(982, 522)
        Me.cmbSettledCurr.Margin = New System.Windows.Forms.Padding(5, 6, 5, 6)
        Me.cmbSettledCurr.Name = "cmbSettledCurr"
        Me.cmbSettledCurr.Properties.Appearance.BackColor = System.Drawing.Color.White
        Me.cmbSettledCurr.Properties.Appearance.Options.UseBackColor = True
        Me.cmbSettledCurr.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.cmbSettledCurr.Properties.ReadOnly = True
        Me.cmbSettledCurr.Size = New System.Drawing.Size(219, 40)
        Me.cmbSettledCurr.TabIndex = 1333245
        '
        'UcRPCurrencyForwardBO
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(12.0!, 25.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.Controls.Add(Me.GcCcyFwdBO)
        Me.Margin = New System.Windows.Forms.Padding(5, 6, 5, 6)
        Me.Name = "UcRPCurrencyForwardBO"
        Me.Size = New System.Drawing.Size(2585, 1195)
        CType(Me.dtpTradeDate.Properties.CalendarTimeProperties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.dtpTradeDate.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.GcCcyFwdBO, System.ComponentModel.ISupportInitialize).EndInit()
        Me.GcCcyFwdBO.ResumeLayout(False)
        Me.XtraScrollableControl1.ResumeLayout(False)
        Me.XtraScrollableControl1.PerformLayout()
        CType(Me.CalcOriRefPrice.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.pcExRateClient, System.ComponentModel.ISupportInitialize).EndInit()
        Me.pcExRateClient.ResumeLayout(False)
        Me.pcExRateClient.PerformLayout()
        CType(Me.txtSettleCur.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtCloseRefSettCur.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.calcCloseRefSettleAmt.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.CalcSettledAmt.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.CalcExRateClient.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.pcListWSPrice, System.ComponentModel.ISupportInitialize).EndInit()
        Me.pcListWSPrice.ResumeLayout(False)
        Me.pcListWSPrice.PerformLayout()
        CType(Me.CalcListWSPrice.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.pcListRefPrice, System.ComponentModel.ISupportInitialize).EndInit()
        Me.pcListRefPrice.ResumeLayout(False)
        Me.pcListRefPrice.PerformLayout()
        CType(Me.txtRefSettCur.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.calcRefSettleAmt.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.CalcListRefPrice.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.chkOvrRefPrice.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.pcExRateBnk, System.ComponentModel.ISupportInitialize).EndInit()
        Me.pcExRateBnk.ResumeLayout(False)
        Me.pcExRateBnk.PerformLayout()
        CType(Me.CalcSettleBnkAmt.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.CalcExRateBnk.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtHedgeCur.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtMasterBuyID.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.dtpFixDate.Properties.CalendarTimeProperties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.dtpFixDate.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtVetoErr.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtVeto.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.pcRemarks, System.ComponentModel.ISupportInitialize).EndInit()
        Me.pcRemarks.ResumeLayout(False)
        Me.pcRemarks.PerformLayout()
        CType(Me.txtValCode.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtHedgeTagKey.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.chkAutoSettle.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.gcReferencePrice, System.ComponentModel.ISupportInitialize).EndInit()
        Me.gcReferencePrice.ResumeLayout(False)
        Me.gcReferencePrice.PerformLayout()
        CType(Me.CalcFwdPtClient.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.CalcFwdPointBnk.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.gcRevDetails, System.ComponentModel.ISupportInitialize).EndInit()
        Me.gcRevDetails.ResumeLayout(False)
        Me.gcRevDetails.PerformLayout()
        CType(Me.dtpRevDate.Properties.CalendarTimeProperties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.dtpRevDate.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.dtpRevAccDate.Properties.CalendarTimeProperties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.dtpRevAccDate.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.cmbTrnType.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.rgOpenClose.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.dtpAccDate.Properties.CalendarTimeProperties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.dtpAccDate.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PanelControl2, System.ComponentModel.ISupportInitialize).EndInit()
        Me.PanelControl2.ResumeLayout(False)
        CType(Me.pcWSProfit, System.ComponentModel.ISupportInitialize).EndInit()
        Me.pcWSProfit.ResumeLayout(False)
        Me.pcWSProfit.PerformLayout()
        CType(Me.picError, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.CalcWSProfit.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.cmbFundCode.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.CalcFaceValue.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.gcRelatedInfo, System.ComponentModel.ISupportInitialize).EndInit()
        Me.gcRelatedInfo.ResumeLayout(False)
        CType(Me.pcClientInfo, System.ComponentModel.ISupportInitialize).EndInit()
        Me.pcClientInfo.ResumeLayout(False)
        Me.pcClientInfo.PerformLayout()
        CType(Me.txtClientType.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtClientRegion.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PanelControl7, System.ComponentModel.ISupportInitialize).EndInit()
        Me.PanelControl7.ResumeLayout(False)
        Me.PanelControl7.PerformLayout()
        CType(Me.txtOpenRefNo.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.chkValCode.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtParcelID.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtRefNo.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtMasterID.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtGroupID.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtDealer.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PanelControl3, System.ComponentModel.ISupportInitialize).EndInit()
        Me.PanelControl3.ResumeLayout(False)
        Me.PanelControl3.PerformLayout()
        CType(Me.txtCshCP.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtCurr.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtCurr1.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtCurr2.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.cmbCurrPair.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.dtpSpotDate.Properties.CalendarTimeProperties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.dtpSpotDate.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.cmbHedgeCurr.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.dtpMaturityDate.Properties.CalendarTimeProperties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.dtpMaturityDate.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.cmbFI.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.cmbSettledCurr.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.dvpFWDOpen, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.dvpFWDClose, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.dvpFWDWSOpen, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.dvpFWDWSClose, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)

    End Sub

End Class
