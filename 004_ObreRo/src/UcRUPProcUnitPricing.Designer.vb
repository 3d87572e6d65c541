Partial Class UcRUPProcUnitPricing
    Inherits DevExpress.XtraEditors.XtraUserControl

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.grpUnitPricing = New DevExpress.XtraEditors.GroupControl()
        Me.LblPricingMode = New DevExpress.XtraEditors.LabelControl()
        Me.cboPricingMode = New DevExpress.XtraEditors.ComboBoxEdit()
        Me.LblFundCycle = New DevExpress.XtraEditors.LabelControl()
        Me.CmbFundCycle = New FendarenControls.FendarenLookUpEdit()
        Me.LblFundCode = New DevExpress.XtraEditors.LabelControl()
        Me.CmbFundGrp = New FendarenControls.FendarenLookUpEdit()
        Me.CheckAllFunds = New DevExpress.XtraEditors.CheckEdit()
        Me.CheckForeign = New DevExpress.XtraEditors.CheckEdit()
        Me.LblPricingDate = New DevExpress.XtraEditors.LabelControl()
        Me.DateEditPricingDate = New DevExpress.XtraEditors.DateEdit()
        Me.RadioGrpCloseFlag = New DevExpress.XtraEditors.RadioGroup()
        Me.RadioGrpUTFlag = New DevExpress.XtraEditors.RadioGroup()
        Me.RadioGrpUPType = New DevExpress.XtraEditors.RadioGroup()
        Me.CheckAll = New DevExpress.XtraEditors.CheckEdit()
        Me.BtnShow = New DevExpress.XtraEditors.SimpleButton()
        Me.BtnGenerate = New DevExpress.XtraEditors.SimpleButton()
        Me.BtnCloseFund = New DevExpress.XtraEditors.SimpleButton()
        Me.btnReOpenUP = New DevExpress.XtraEditors.SimpleButton()
        Me.btnInput = New DevExpress.XtraEditors.SimpleButton()
        Me.btnPayment = New DevExpress.XtraEditors.SimpleButton()
        Me.BtnChangeDate = New DevExpress.XtraEditors.SimpleButton()
        Me.btnPriceChange = New DevExpress.XtraEditors.SimpleButton()
        Me.BtnUpdDormant = New DevExpress.XtraEditors.SimpleButton()
        Me.btnEODLock = New DevExpress.XtraEditors.SimpleButton()
        Me.btnMultiClassCALSAVO = New DevExpress.XtraEditors.SimpleButton()
        Me.btnUPJournalCALSAVO = New DevExpress.XtraEditors.SimpleButton()
        Me.btnUPMCCur = New DevExpress.XtraEditors.SimpleButton()
        Me.SplitContainerControl1 = New DevExpress.XtraEditors.SplitContainerControl()
        Me.GridMain = New DevExpress.XtraGrid.GridControl()
        Me.BandedGridView1 = New DevExpress.XtraGrid.Views.BandedGrid.BandedGridView()
        Me.GridBand1 = New DevExpress.XtraGrid.Views.BandedGrid.GridBand()
        Me.GridBand2 = New DevExpress.XtraGrid.Views.BandedGrid.GridBand()
        Me.GridBand3 = New DevExpress.XtraGrid.Views.BandedGrid.GridBand()
        Me.chkSelect = New DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn()
        Me.qValDate = New DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn()
        Me.qFundCode = New DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn()
        Me.FundName = New DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn()
        Me.LastValDate = New DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn()
        Me.Frequency = New DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn()
        Me.BuyPrice = New DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn()
        Me.NAV = New DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn()
        Me.PriceChange = New DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn()
        Me.CheckZero = New DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn()
        Me.CheckTB = New DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn()
        Me.CheckBS = New DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn()
        Me.CheckZeroAll = New DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn()
        Me.CheckBFTB = New DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn()
        Me.CheckVal = New DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn()
        Me.CloseFlag = New DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn()
        Me.Progress = New DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn()
        Me.RepositoryItemCheckEdit1 = New DevExpress.XtraEditors.Repository.RepositoryItemCheckEdit()
        Me.RPCloseUPProgress = New DevExpress.XtraEditors.Repository.RepositoryItemProgressBar()
        Me.gvMultiClass = New DevExpress.XtraGrid.Views.Grid.GridView()
        Me.gccMCBaseFundCode = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.gccMCGrpValDate = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.gccMCFundCode = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.gccMCFundName = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.gccMCType = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.gccMCValDate = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.gccMCLastValDate = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.gccMCFrequency = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.gccCurrencyCode = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.gccMCBuyPrice = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.gccMCPriceChange = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.gccMCNAV = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.gccBaseCurNAV = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.gccUnitRatio = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.gccMCChkZero = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.gccMCChkTB = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.gccMCChkBS = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.gccMCChkZeroAll = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.gccMCChkBFTB = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.gccMCChkVal = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.gccMCCloseFlag = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.gccMCProgress = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.RPMCCloseUPProgress = New DevExpress.XtraEditors.Repository.RepositoryItemProgressBar()
        Me.GridView1 = New DevExpress.XtraGrid.Views.Grid.GridView()
        Me.GridView2 = New DevExpress.XtraGrid.Views.Grid.GridView()
        Me.PanelControl1 = New DevExpress.XtraEditors.PanelControl()
        Me.MemoEditSuccess = New DevExpress.XtraEditors.MemoEdit()
        Me.MemoEditGeneral = New DevExpress.XtraEditors.MemoEdit()
        Me.MemoEditFail = New DevExpress.XtraEditors.MemoEdit()
        CType(Me.grpUnitPricing, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.grpUnitPricing.SuspendLayout()
        CType(Me.cboPricingMode.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.CmbFundCycle.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.CmbFundGrp.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.CheckAllFunds.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.CheckForeign.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.DateEditPricingDate.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.RadioGrpCloseFlag.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.RadioGrpUTFlag.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.RadioGrpUPType.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.CheckAll.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.MemoEditSuccess.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.MemoEditGeneral.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.MemoEditFail.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SplitContainerControl1.SuspendLayout()
        CType(Me.GridMain, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.BandedGridView1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.RepositoryItemCheckEdit1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.RPCloseUPProgress, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.gvMultiClass, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.RPMCCloseUPProgress, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.GridView1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.GridView2, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PanelControl1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.PanelControl1.SuspendLayout()
        Me.SuspendLayout()
        '
        'grpUnitPricing
        '
        Me.grpUnitPricing.Controls.Add(Me.LblPricingMode)
        Me.grpUnitPricing.Controls.Add(Me.cboPricingMode)
        Me.grpUnitPricing.Controls.Add(Me.LblFundCycle)
        Me.grpUnitPricing.Controls.Add(Me.CmbFundCycle)
        Me.grpUnitPricing.Controls.Add(Me.LblFundCode)
        Me.grpUnitPricing.Controls.Add(Me.CmbFundGrp)
        Me.grpUnitPricing.Controls.Add(Me.CheckAllFunds)
        Me.grpUnitPricing.Controls.Add(Me.CheckForeign)
        Me.grpUnitPricing.Controls.Add(Me.LblPricingDate)
        Me.grpUnitPricing.Controls.Add(Me.DateEditPricingDate)
        Me.grpUnitPricing.Controls.Add(Me.RadioGrpCloseFlag)
        Me.grpUnitPricing.Controls.Add(Me.RadioGrpUTFlag)
        Me.grpUnitPricing.Controls.Add(Me.RadioGrpUPType)
        Me.grpUnitPricing.Controls.Add(Me.BtnShow)
        Me.grpUnitPricing.Controls.Add(Me.BtnGenerate)
        Me.grpUnitPricing.Controls.Add(Me.BtnCloseFund)
        Me.grpUnitPricing.Controls.Add(Me.btnReOpenUP)
        Me.grpUnitPricing.Controls.Add(Me.btnInput)
        Me.grpUnitPricing.Controls.Add(Me.btnPayment)
        Me.grpUnitPricing.Controls.Add(Me.BtnChangeDate)
        Me.grpUnitPricing.Controls.Add(Me.btnPriceChange)
        Me.grpUnitPricing.Controls.Add(Me.BtnUpdDormant)
        Me.grpUnitPricing.Controls.Add(Me.btnEODLock)
        Me.grpUnitPricing.Controls.Add(Me.btnMultiClassCALSAVO)
        Me.grpUnitPricing.Controls.Add(Me.btnUPJournalCALSAVO)
        Me.grpUnitPricing.Controls.Add(Me.btnUPMCCur)
        Me.grpUnitPricing.Controls.Add(Me.CheckAll)
        Me.grpUnitPricing.Dock = System.Windows.Forms.DockStyle.Top
        Me.grpUnitPricing.Location = New System.Drawing.Point(0, 0)
        Me.grpUnitPricing.Name = "grpUnitPricing"
        Me.grpUnitPricing.Size = New System.Drawing.Size(900, 160)
        Me.grpUnitPricing.TabIndex = 0
        Me.grpUnitPricing.Text = "Process Unit Pricing"
        '
        'LblPricingMode
        '
        Me.LblPricingMode.Location = New System.Drawing.Point(12, 33)
        Me.LblPricingMode.Name = "LblPricingMode"
        Me.LblPricingMode.Size = New System.Drawing.Size(70, 13)
        Me.LblPricingMode.TabIndex = 1
        Me.LblPricingMode.Text = "Pricing Mode"
        '
        'cboPricingMode
        '
        Me.cboPricingMode.Location = New System.Drawing.Point(90, 30)
        Me.cboPricingMode.Name = "cboPricingMode"
        Me.cboPricingMode.Size = New System.Drawing.Size(160, 20)
        Me.cboPricingMode.TabIndex = 2
        Me.cboPricingMode.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.cboPricingMode.Properties.Items.AddRange(New Object() {"Single Class Category", "Multi-Class", "Single Class Type", "SC Single Fund", "MC Single Category", "Grid by Variable Price", "SC Ratio Category", "MC Ratio Category"})
        Me.cboPricingMode.Properties.TextEditStyle = DevExpress.XtraEditors.Controls.TextEditStyles.DisableTextEditor
        '
        'LblFundCycle
        '
        Me.LblFundCycle.Location = New System.Drawing.Point(265, 33)
        Me.LblFundCycle.Name = "LblFundCycle"
        Me.LblFundCycle.Size = New System.Drawing.Size(70, 13)
        Me.LblFundCycle.TabIndex = 3
        Me.LblFundCycle.Text = "Fund Cycle"
        '
        'CmbFundCycle
        '
        Me.CmbFundCycle.Location = New System.Drawing.Point(330, 30)
        Me.CmbFundCycle.Name = "CmbFundCycle"
        Me.CmbFundCycle.Size = New System.Drawing.Size(125, 20)
        Me.CmbFundCycle.TabIndex = 4
        Me.CmbFundCycle.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.CmbFundCycle.Properties.NullText = ""
        '
        'LblFundCode
        '
        Me.LblFundCode.Location = New System.Drawing.Point(470, 33)
        Me.LblFundCode.Name = "LblFundCode"
        Me.LblFundCode.Size = New System.Drawing.Size(70, 13)
        Me.LblFundCode.TabIndex = 5
        Me.LblFundCode.Text = "Fund Code"
        '
        'CmbFundGrp
        '
        Me.CmbFundGrp.Location = New System.Drawing.Point(535, 30)
        Me.CmbFundGrp.Name = "CmbFundGrp"
        Me.CmbFundGrp.Size = New System.Drawing.Size(160, 20)
        Me.CmbFundGrp.TabIndex = 6
        Me.CmbFundGrp.Properties.Appearance.BackColor = System.Drawing.Color.LightGoldenrodYellow
        Me.CmbFundGrp.Properties.Appearance.Options.UseBackColor = True
        Me.CmbFundGrp.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Clear), New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo), New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Close)})
        Me.CmbFundGrp.Properties.NullText = ""
        Me.CmbFundGrp.Properties.PopupWidth = 400
        '
        'CheckAllFunds
        '
        Me.CheckAllFunds.Location = New System.Drawing.Point(705, 30)
        Me.CheckAllFunds.Name = "CheckAllFunds"
        Me.CheckAllFunds.Size = New System.Drawing.Size(95, 19)
        Me.CheckAllFunds.TabIndex = 7
        Me.CheckAllFunds.Properties.Caption = "All Funds"
        '
        'CheckForeign
        '
        Me.CheckForeign.Location = New System.Drawing.Point(805, 30)
        Me.CheckForeign.Name = "CheckForeign"
        Me.CheckForeign.Size = New System.Drawing.Size(95, 19)
        Me.CheckForeign.TabIndex = 8
        Me.CheckForeign.Properties.Caption = "Foreign"
        '
        'LblPricingDate
        '
        Me.LblPricingDate.Location = New System.Drawing.Point(12, 63)
        Me.LblPricingDate.Name = "LblPricingDate"
        Me.LblPricingDate.Size = New System.Drawing.Size(70, 13)
        Me.LblPricingDate.TabIndex = 9
        Me.LblPricingDate.Text = "Pricing Date"
        '
        'DateEditPricingDate
        '
        Me.DateEditPricingDate.Location = New System.Drawing.Point(90, 60)
        Me.DateEditPricingDate.Name = "DateEditPricingDate"
        Me.DateEditPricingDate.Size = New System.Drawing.Size(160, 20)
        Me.DateEditPricingDate.TabIndex = 10
        Me.DateEditPricingDate.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.DateEditPricingDate.Properties.DisplayFormat.FormatString = "dd-MMM-yyyy"
        Me.DateEditPricingDate.Properties.DisplayFormat.FormatType = DevExpress.Utils.FormatType.DateTime
        Me.DateEditPricingDate.Properties.EditFormat.FormatString = "dd-MMM-yyyy"
        Me.DateEditPricingDate.Properties.EditFormat.FormatType = DevExpress.Utils.FormatType.DateTime
        Me.DateEditPricingDate.Properties.Mask.EditMask = "dd-MMM-yyyy"
        '
        'RadioGrpCloseFlag
        '
        Me.RadioGrpCloseFlag.Location = New System.Drawing.Point(265, 56)
        Me.RadioGrpCloseFlag.Name = "RadioGrpCloseFlag"
        Me.RadioGrpCloseFlag.Size = New System.Drawing.Size(200, 28)
        Me.RadioGrpCloseFlag.TabIndex = 11
        Me.RadioGrpCloseFlag.Properties.Columns = 3
        Me.RadioGrpCloseFlag.Properties.Items.AddRange(New DevExpress.XtraEditors.Controls.RadioGroupItem() {New DevExpress.XtraEditors.Controls.RadioGroupItem(0, "All"), New DevExpress.XtraEditors.Controls.RadioGroupItem(1, "Not Closed"), New DevExpress.XtraEditors.Controls.RadioGroupItem(2, "Closed")})
        '
        'RadioGrpUTFlag
        '
        Me.RadioGrpUTFlag.Location = New System.Drawing.Point(475, 56)
        Me.RadioGrpUTFlag.Name = "RadioGrpUTFlag"
        Me.RadioGrpUTFlag.Size = New System.Drawing.Size(180, 28)
        Me.RadioGrpUTFlag.TabIndex = 12
        Me.RadioGrpUTFlag.Properties.Columns = 3
        Me.RadioGrpUTFlag.Properties.Items.AddRange(New DevExpress.XtraEditors.Controls.RadioGroupItem() {New DevExpress.XtraEditors.Controls.RadioGroupItem(0, "All"), New DevExpress.XtraEditors.Controls.RadioGroupItem(1, "Retail"), New DevExpress.XtraEditors.Controls.RadioGroupItem(2, "Non Retail")})
        '
        'RadioGrpUPType
        '
        Me.RadioGrpUPType.Location = New System.Drawing.Point(665, 56)
        Me.RadioGrpUPType.Name = "RadioGrpUPType"
        Me.RadioGrpUPType.Size = New System.Drawing.Size(230, 28)
        Me.RadioGrpUPType.TabIndex = 13
        Me.RadioGrpUPType.Properties.Columns = 3
        Me.RadioGrpUPType.Properties.Items.AddRange(New DevExpress.XtraEditors.Controls.RadioGroupItem() {New DevExpress.XtraEditors.Controls.RadioGroupItem(0, "Unitholder"), New DevExpress.XtraEditors.Controls.RadioGroupItem(1, "Master TU"), New DevExpress.XtraEditors.Controls.RadioGroupItem(2, "Unit Ratio")})
        '
        'BtnShow
        '
        Me.BtnShow.Location = New System.Drawing.Point(12, 95)
        Me.BtnShow.Name = "BtnShow"
        Me.BtnShow.Size = New System.Drawing.Size(120, 25)
        Me.BtnShow.TabIndex = 14
        Me.BtnShow.Text = "BtnShow"
        '
        'BtnGenerate
        '
        Me.BtnGenerate.Location = New System.Drawing.Point(137, 95)
        Me.BtnGenerate.Name = "BtnGenerate"
        Me.BtnGenerate.Size = New System.Drawing.Size(120, 25)
        Me.BtnGenerate.TabIndex = 15
        Me.BtnGenerate.Text = "BtnGenerate"
        '
        'BtnCloseFund
        '
        Me.BtnCloseFund.Location = New System.Drawing.Point(262, 95)
        Me.BtnCloseFund.Name = "BtnCloseFund"
        Me.BtnCloseFund.Size = New System.Drawing.Size(120, 25)
        Me.BtnCloseFund.TabIndex = 16
        Me.BtnCloseFund.Text = "BtnCloseFund"
        '
        'btnReOpenUP
        '
        Me.btnReOpenUP.Location = New System.Drawing.Point(387, 95)
        Me.btnReOpenUP.Name = "btnReOpenUP"
        Me.btnReOpenUP.Size = New System.Drawing.Size(120, 25)
        Me.btnReOpenUP.TabIndex = 17
        Me.btnReOpenUP.Text = "btnReOpenUP"
        '
        'btnInput
        '
        Me.btnInput.Location = New System.Drawing.Point(512, 95)
        Me.btnInput.Name = "btnInput"
        Me.btnInput.Size = New System.Drawing.Size(120, 25)
        Me.btnInput.TabIndex = 18
        Me.btnInput.Text = "btnInput"
        '
        'btnPayment
        '
        Me.btnPayment.Location = New System.Drawing.Point(637, 95)
        Me.btnPayment.Name = "btnPayment"
        Me.btnPayment.Size = New System.Drawing.Size(120, 25)
        Me.btnPayment.TabIndex = 19
        Me.btnPayment.Text = "btnPayment"
        '
        'BtnChangeDate
        '
        Me.BtnChangeDate.Location = New System.Drawing.Point(762, 95)
        Me.BtnChangeDate.Name = "BtnChangeDate"
        Me.BtnChangeDate.Size = New System.Drawing.Size(120, 25)
        Me.BtnChangeDate.TabIndex = 20
        Me.BtnChangeDate.Text = "BtnChangeDate"
        '
        'btnPriceChange
        '
        Me.btnPriceChange.Location = New System.Drawing.Point(12, 125)
        Me.btnPriceChange.Name = "btnPriceChange"
        Me.btnPriceChange.Size = New System.Drawing.Size(120, 25)
        Me.btnPriceChange.TabIndex = 21
        Me.btnPriceChange.Text = "btnPriceChange"
        '
        'BtnUpdDormant
        '
        Me.BtnUpdDormant.Location = New System.Drawing.Point(137, 125)
        Me.BtnUpdDormant.Name = "BtnUpdDormant"
        Me.BtnUpdDormant.Size = New System.Drawing.Size(120, 25)
        Me.BtnUpdDormant.TabIndex = 22
        Me.BtnUpdDormant.Text = "BtnUpdDormant"
        '
        'btnEODLock
        '
        Me.btnEODLock.Location = New System.Drawing.Point(262, 125)
        Me.btnEODLock.Name = "btnEODLock"
        Me.btnEODLock.Size = New System.Drawing.Size(120, 25)
        Me.btnEODLock.TabIndex = 23
        Me.btnEODLock.Text = "btnEODLock"
        '
        'btnMultiClassCALSAVO
        '
        Me.btnMultiClassCALSAVO.Location = New System.Drawing.Point(387, 125)
        Me.btnMultiClassCALSAVO.Name = "btnMultiClassCALSAVO"
        Me.btnMultiClassCALSAVO.Size = New System.Drawing.Size(120, 25)
        Me.btnMultiClassCALSAVO.TabIndex = 24
        Me.btnMultiClassCALSAVO.Text = "btnMultiClassCALSAVO"
        '
        'btnUPJournalCALSAVO
        '
        Me.btnUPJournalCALSAVO.Location = New System.Drawing.Point(512, 125)
        Me.btnUPJournalCALSAVO.Name = "btnUPJournalCALSAVO"
        Me.btnUPJournalCALSAVO.Size = New System.Drawing.Size(120, 25)
        Me.btnUPJournalCALSAVO.TabIndex = 25
        Me.btnUPJournalCALSAVO.Text = "btnUPJournalCALSAVO"
        '
        'btnUPMCCur
        '
        Me.btnUPMCCur.Location = New System.Drawing.Point(637, 125)
        Me.btnUPMCCur.Name = "btnUPMCCur"
        Me.btnUPMCCur.Size = New System.Drawing.Size(120, 25)
        Me.btnUPMCCur.TabIndex = 26
        Me.btnUPMCCur.Text = "btnUPMCCur"
        '
        'CheckAll
        '
        Me.CheckAll.Location = New System.Drawing.Point(762, 128)
        Me.CheckAll.Name = "CheckAll"
        Me.CheckAll.Size = New System.Drawing.Size(110, 19)
        Me.CheckAll.TabIndex = 27
        Me.CheckAll.Properties.Caption = "Check All"
        '
        'SplitContainerControl1
        '
        Me.SplitContainerControl1.Dock = System.Windows.Forms.DockStyle.Fill
        Me.SplitContainerControl1.Location = New System.Drawing.Point(0, 160)
        Me.SplitContainerControl1.Name = "SplitContainerControl1"
        Me.SplitContainerControl1.Orientation = System.Windows.Forms.Orientation.Horizontal
        Me.SplitContainerControl1.Panel1.Controls.Add(Me.GridMain)
        Me.SplitContainerControl1.Panel2.Controls.Add(Me.PanelControl1)
        Me.SplitContainerControl1.Size = New System.Drawing.Size(900, 500)
        Me.SplitContainerControl1.SplitterDistance = 360
        Me.SplitContainerControl1.TabIndex = 28
        '
        'GridMain
        '
        Me.GridMain.Dock = System.Windows.Forms.DockStyle.Fill
        Me.GridMain.Location = New System.Drawing.Point(0, 0)
        Me.GridMain.MainView = Me.BandedGridView1
        Me.GridMain.Name = "GridMain"
        Me.GridMain.RepositoryItems.AddRange(New DevExpress.XtraEditors.Repository.RepositoryItem() {Me.RepositoryItemCheckEdit1, Me.RPCloseUPProgress, Me.RPMCCloseUPProgress})
        Me.GridMain.Size = New System.Drawing.Size(900, 360)
        Me.GridMain.TabIndex = 0
        Me.GridMain.ViewCollection.AddRange(New DevExpress.XtraGrid.Views.Base.BaseView() {Me.BandedGridView1, Me.gvMultiClass, Me.GridView1, Me.GridView2})
        '
        'BandedGridView1
        '
        Me.BandedGridView1.Bands.AddRange(New DevExpress.XtraGrid.Views.BandedGrid.GridBand() {Me.GridBand1, Me.GridBand2, Me.GridBand3})
        Me.BandedGridView1.Columns.AddRange(New DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn() {Me.chkSelect, Me.qValDate, Me.qFundCode, Me.FundName, Me.LastValDate, Me.Frequency, Me.BuyPrice, Me.NAV, Me.PriceChange, Me.CheckZero, Me.CheckTB, Me.CheckBS, Me.CheckZeroAll, Me.CheckBFTB, Me.CheckVal, Me.CloseFlag, Me.Progress})
        Me.BandedGridView1.GridControl = Me.GridMain
        Me.BandedGridView1.Name = "BandedGridView1"
        Me.BandedGridView1.OptionsView.ColumnAutoWidth = False
        Me.BandedGridView1.OptionsView.ShowGroupPanel = False
        '
        'GridBand1
        '
        Me.GridBand1.Caption = "Unit Pricing Transaction"
        Me.GridBand1.Columns.Add(Me.chkSelect)
        Me.GridBand1.Columns.Add(Me.qValDate)
        Me.GridBand1.Columns.Add(Me.qFundCode)
        Me.GridBand1.Columns.Add(Me.FundName)
        Me.GridBand1.Columns.Add(Me.LastValDate)
        Me.GridBand1.Columns.Add(Me.Frequency)
        Me.GridBand1.Columns.Add(Me.BuyPrice)
        Me.GridBand1.Columns.Add(Me.NAV)
        Me.GridBand1.Columns.Add(Me.PriceChange)
        '
        'GridBand2
        '
        Me.GridBand2.Caption = "Checking"
        Me.GridBand2.Columns.Add(Me.CheckZero)
        Me.GridBand2.Columns.Add(Me.CheckTB)
        Me.GridBand2.Columns.Add(Me.CheckBS)
        Me.GridBand2.Columns.Add(Me.CheckZeroAll)
        Me.GridBand2.Columns.Add(Me.CheckBFTB)
        Me.GridBand2.Columns.Add(Me.CheckVal)
        '
        'GridBand3
        '
        Me.GridBand3.Caption = "Status"
        Me.GridBand3.Columns.Add(Me.CloseFlag)
        Me.GridBand3.Columns.Add(Me.Progress)
        '
        'chkSelect
        '
        Me.chkSelect.Caption = "chkSelect"
        Me.chkSelect.ColumnEdit = Me.RepositoryItemCheckEdit1
        Me.chkSelect.FieldName = "chkSelect"
        Me.chkSelect.Name = "chkSelect"
        Me.chkSelect.Visible = True
        Me.chkSelect.Width = 40
        '
        'qValDate
        '
        Me.qValDate.Caption = "qValDate"
        Me.qValDate.DisplayFormat.FormatString = "dd-MMM-yyyy"
        Me.qValDate.DisplayFormat.FormatType = DevExpress.Utils.FormatType.DateTime
        Me.qValDate.FieldName = "qValDate"
        Me.qValDate.Name = "qValDate"
        Me.qValDate.OptionsColumn.AllowEdit = False
        Me.qValDate.Visible = True
        Me.qValDate.Width = 85
        '
        'qFundCode
        '
        Me.qFundCode.Caption = "qFundCode"
        Me.qFundCode.FieldName = "qFundCode"
        Me.qFundCode.Name = "qFundCode"
        Me.qFundCode.OptionsColumn.AllowEdit = False
        Me.qFundCode.Visible = True
        Me.qFundCode.Width = 80
        '
        'FundName
        '
        Me.FundName.Caption = "FundName"
        Me.FundName.FieldName = "FundName"
        Me.FundName.Name = "FundName"
        Me.FundName.OptionsColumn.AllowEdit = False
        Me.FundName.Visible = True
        Me.FundName.Width = 200
        '
        'LastValDate
        '
        Me.LastValDate.Caption = "LastValDate"
        Me.LastValDate.DisplayFormat.FormatString = "dd-MMM-yyyy"
        Me.LastValDate.DisplayFormat.FormatType = DevExpress.Utils.FormatType.DateTime
        Me.LastValDate.FieldName = "LastValDate"
        Me.LastValDate.Name = "LastValDate"
        Me.LastValDate.OptionsColumn.AllowEdit = False
        Me.LastValDate.Visible = True
        Me.LastValDate.Width = 85
        '
        'Frequency
        '
        Me.Frequency.Caption = "Frequency"
        Me.Frequency.FieldName = "Frequency"
        Me.Frequency.Name = "Frequency"
        Me.Frequency.OptionsColumn.AllowEdit = False
        Me.Frequency.Visible = True
        Me.Frequency.Width = 60
        '
        'BuyPrice
        '
        Me.BuyPrice.Caption = "BuyPrice"
        Me.BuyPrice.DisplayFormat.FormatString = "n4"
        Me.BuyPrice.DisplayFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.BuyPrice.FieldName = "BuyPrice"
        Me.BuyPrice.Name = "BuyPrice"
        Me.BuyPrice.OptionsColumn.AllowEdit = False
        Me.BuyPrice.Visible = True
        Me.BuyPrice.Width = 80
        '
        'NAV
        '
        Me.NAV.Caption = "NAV"
        Me.NAV.DisplayFormat.FormatString = "n2"
        Me.NAV.DisplayFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.NAV.FieldName = "NAV"
        Me.NAV.Name = "NAV"
        Me.NAV.OptionsColumn.AllowEdit = False
        Me.NAV.Visible = True
        Me.NAV.Width = 110
        '
        'PriceChange
        '
        Me.PriceChange.Caption = "PriceChange"
        Me.PriceChange.DisplayFormat.FormatString = "n2"
        Me.PriceChange.DisplayFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.PriceChange.FieldName = "PriceChange"
        Me.PriceChange.Name = "PriceChange"
        Me.PriceChange.OptionsColumn.AllowEdit = False
        Me.PriceChange.Visible = True
        Me.PriceChange.Width = 80
        '
        'CheckZero
        '
        Me.CheckZero.Caption = "CheckZero"
        Me.CheckZero.DisplayFormat.FormatString = "n2"
        Me.CheckZero.DisplayFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.CheckZero.FieldName = "CheckZero"
        Me.CheckZero.Name = "CheckZero"
        Me.CheckZero.OptionsColumn.AllowEdit = False
        Me.CheckZero.Visible = True
        Me.CheckZero.Width = 70
        '
        'CheckTB
        '
        Me.CheckTB.Caption = "CheckTB"
        Me.CheckTB.DisplayFormat.FormatString = "n2"
        Me.CheckTB.DisplayFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.CheckTB.FieldName = "CheckTB"
        Me.CheckTB.Name = "CheckTB"
        Me.CheckTB.OptionsColumn.AllowEdit = False
        Me.CheckTB.Visible = True
        Me.CheckTB.Width = 70
        '
        'CheckBS
        '
        Me.CheckBS.Caption = "CheckBS"
        Me.CheckBS.DisplayFormat.FormatString = "n2"
        Me.CheckBS.DisplayFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.CheckBS.FieldName = "CheckBS"
        Me.CheckBS.Name = "CheckBS"
        Me.CheckBS.OptionsColumn.AllowEdit = False
        Me.CheckBS.Visible = True
        Me.CheckBS.Width = 70
        '
        'CheckZeroAll
        '
        Me.CheckZeroAll.Caption = "CheckZeroAll"
        Me.CheckZeroAll.DisplayFormat.FormatString = "n2"
        Me.CheckZeroAll.DisplayFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.CheckZeroAll.FieldName = "CheckZeroAll"
        Me.CheckZeroAll.Name = "CheckZeroAll"
        Me.CheckZeroAll.OptionsColumn.AllowEdit = False
        Me.CheckZeroAll.Visible = True
        Me.CheckZeroAll.Width = 70
        '
        'CheckBFTB
        '
        Me.CheckBFTB.Caption = "CheckBFTB"
        Me.CheckBFTB.DisplayFormat.FormatString = "n2"
        Me.CheckBFTB.DisplayFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.CheckBFTB.FieldName = "CheckBFTB"
        Me.CheckBFTB.Name = "CheckBFTB"
        Me.CheckBFTB.OptionsColumn.AllowEdit = False
        Me.CheckBFTB.Visible = True
        Me.CheckBFTB.Width = 70
        '
        'CheckVal
        '
        Me.CheckVal.Caption = "CheckVal"
        Me.CheckVal.FieldName = "CheckVal"
        Me.CheckVal.Name = "CheckVal"
        Me.CheckVal.OptionsColumn.AllowEdit = False
        Me.CheckVal.Visible = True
        Me.CheckVal.Width = 70
        '
        'CloseFlag
        '
        Me.CloseFlag.Caption = "CloseFlag"
        Me.CloseFlag.FieldName = "CloseFlag"
        Me.CloseFlag.Name = "CloseFlag"
        Me.CloseFlag.OptionsColumn.AllowEdit = False
        Me.CloseFlag.Visible = True
        Me.CloseFlag.Width = 60
        '
        'Progress
        '
        Me.Progress.Caption = "Progress"
        Me.Progress.ColumnEdit = Me.RPCloseUPProgress
        Me.Progress.FieldName = "Progress"
        Me.Progress.Name = "Progress"
        Me.Progress.OptionsColumn.AllowEdit = False
        Me.Progress.Visible = True
        Me.Progress.Width = 100
        '
        'RepositoryItemCheckEdit1
        '
        Me.RepositoryItemCheckEdit1.Name = "RepositoryItemCheckEdit1"
        '
        'RPCloseUPProgress
        '
        Me.RPCloseUPProgress.Name = "RPCloseUPProgress"
        Me.RPCloseUPProgress.ShowTitle = True
        '
        'RPMCCloseUPProgress
        '
        Me.RPMCCloseUPProgress.Name = "RPMCCloseUPProgress"
        Me.RPMCCloseUPProgress.ShowTitle = True
        '
        'gvMultiClass
        '
        Me.gvMultiClass.Columns.AddRange(New DevExpress.XtraGrid.Columns.GridColumn() {Me.gccMCBaseFundCode, Me.gccMCGrpValDate, Me.gccMCFundCode, Me.gccMCFundName, Me.gccMCType, Me.gccMCValDate, Me.gccMCLastValDate, Me.gccMCFrequency, Me.gccCurrencyCode, Me.gccMCBuyPrice, Me.gccMCPriceChange, Me.gccMCNAV, Me.gccBaseCurNAV, Me.gccUnitRatio, Me.gccMCChkZero, Me.gccMCChkTB, Me.gccMCChkBS, Me.gccMCChkZeroAll, Me.gccMCChkBFTB, Me.gccMCChkVal, Me.gccMCCloseFlag, Me.gccMCProgress})
        Me.gvMultiClass.GridControl = Me.GridMain
        Me.gvMultiClass.Name = "gvMultiClass"
        Me.gvMultiClass.OptionsBehavior.Editable = False
        Me.gvMultiClass.OptionsSelection.MultiSelect = True
        Me.gvMultiClass.OptionsView.ColumnAutoWidth = False
        Me.gvMultiClass.OptionsView.ShowGroupPanel = False
        '
        'gccMCBaseFundCode
        '
        Me.gccMCBaseFundCode.Caption = "gccMCBaseFundCode"
        Me.gccMCBaseFundCode.FieldName = "BaseFundCode"
        Me.gccMCBaseFundCode.Name = "gccMCBaseFundCode"
        Me.gccMCBaseFundCode.Visible = True
        Me.gccMCBaseFundCode.VisibleIndex = 0
        '
        'gccMCGrpValDate
        '
        Me.gccMCGrpValDate.Caption = "gccMCGrpValDate"
        Me.gccMCGrpValDate.DisplayFormat.FormatString = "dd-MMM-yyyy"
        Me.gccMCGrpValDate.DisplayFormat.FormatType = DevExpress.Utils.FormatType.DateTime
        Me.gccMCGrpValDate.FieldName = "qValDate"
        Me.gccMCGrpValDate.Name = "gccMCGrpValDate"
        '
        'gccMCFundCode
        '
        Me.gccMCFundCode.Caption = "gccMCFundCode"
        Me.gccMCFundCode.FieldName = "qFundCode"
        Me.gccMCFundCode.Name = "gccMCFundCode"
        Me.gccMCFundCode.Visible = True
        Me.gccMCFundCode.VisibleIndex = 1
        '
        'gccMCFundName
        '
        Me.gccMCFundName.Caption = "gccMCFundName"
        Me.gccMCFundName.FieldName = "FundName"
        Me.gccMCFundName.Name = "gccMCFundName"
        Me.gccMCFundName.Visible = True
        Me.gccMCFundName.VisibleIndex = 2
        '
        'gccMCType
        '
        Me.gccMCType.Caption = "gccMCType"
        Me.gccMCType.FieldName = "UPMultiClassType"
        Me.gccMCType.Name = "gccMCType"
        Me.gccMCType.Visible = True
        Me.gccMCType.VisibleIndex = 3
        '
        'gccMCValDate
        '
        Me.gccMCValDate.Caption = "gccMCValDate"
        Me.gccMCValDate.DisplayFormat.FormatString = "dd-MMM-yyyy"
        Me.gccMCValDate.DisplayFormat.FormatType = DevExpress.Utils.FormatType.DateTime
        Me.gccMCValDate.FieldName = "qValDate"
        Me.gccMCValDate.Name = "gccMCValDate"
        Me.gccMCValDate.Visible = True
        Me.gccMCValDate.VisibleIndex = 4
        '
        'gccMCLastValDate
        '
        Me.gccMCLastValDate.Caption = "gccMCLastValDate"
        Me.gccMCLastValDate.DisplayFormat.FormatString = "dd-MMM-yyyy"
        Me.gccMCLastValDate.DisplayFormat.FormatType = DevExpress.Utils.FormatType.DateTime
        Me.gccMCLastValDate.FieldName = "LastValDate"
        Me.gccMCLastValDate.Name = "gccMCLastValDate"
        Me.gccMCLastValDate.Visible = True
        Me.gccMCLastValDate.VisibleIndex = 5
        '
        'gccMCFrequency
        '
        Me.gccMCFrequency.Caption = "gccMCFrequency"
        Me.gccMCFrequency.FieldName = "Frequency"
        Me.gccMCFrequency.Name = "gccMCFrequency"
        Me.gccMCFrequency.Visible = True
        Me.gccMCFrequency.VisibleIndex = 6
        '
        'gccCurrencyCode
        '
        Me.gccCurrencyCode.Caption = "gccCurrencyCode"
        Me.gccCurrencyCode.FieldName = "qCurrencyCode"
        Me.gccCurrencyCode.Name = "gccCurrencyCode"
        Me.gccCurrencyCode.Visible = True
        Me.gccCurrencyCode.VisibleIndex = 7
        '
        'gccMCBuyPrice
        '
        Me.gccMCBuyPrice.Caption = "gccMCBuyPrice"
        Me.gccMCBuyPrice.FieldName = "BuyPrice"
        Me.gccMCBuyPrice.Name = "gccMCBuyPrice"
        Me.gccMCBuyPrice.Visible = True
        Me.gccMCBuyPrice.VisibleIndex = 8
        '
        'gccMCPriceChange
        '
        Me.gccMCPriceChange.Caption = "gccMCPriceChange"
        Me.gccMCPriceChange.FieldName = "PriceChange"
        Me.gccMCPriceChange.Name = "gccMCPriceChange"
        Me.gccMCPriceChange.Visible = True
        Me.gccMCPriceChange.VisibleIndex = 9
        '
        'gccMCNAV
        '
        Me.gccMCNAV.Caption = "gccMCNAV"
        Me.gccMCNAV.FieldName = "NAV"
        Me.gccMCNAV.Name = "gccMCNAV"
        Me.gccMCNAV.Visible = True
        Me.gccMCNAV.VisibleIndex = 10
        '
        'gccBaseCurNAV
        '
        Me.gccBaseCurNAV.Caption = "gccBaseCurNAV"
        Me.gccBaseCurNAV.FieldName = "BaseCurNAV"
        Me.gccBaseCurNAV.Name = "gccBaseCurNAV"
        Me.gccBaseCurNAV.Visible = True
        Me.gccBaseCurNAV.VisibleIndex = 11
        '
        'gccUnitRatio
        '
        Me.gccUnitRatio.Caption = "gccUnitRatio"
        Me.gccUnitRatio.FieldName = "UnitRatio"
        Me.gccUnitRatio.Name = "gccUnitRatio"
        '
        'gccMCChkZero
        '
        Me.gccMCChkZero.Caption = "gccMCChkZero"
        Me.gccMCChkZero.FieldName = "CheckZero"
        Me.gccMCChkZero.Name = "gccMCChkZero"
        Me.gccMCChkZero.Visible = True
        Me.gccMCChkZero.VisibleIndex = 12
        '
        'gccMCChkTB
        '
        Me.gccMCChkTB.Caption = "gccMCChkTB"
        Me.gccMCChkTB.FieldName = "CheckTB"
        Me.gccMCChkTB.Name = "gccMCChkTB"
        Me.gccMCChkTB.Visible = True
        Me.gccMCChkTB.VisibleIndex = 13
        '
        'gccMCChkBS
        '
        Me.gccMCChkBS.Caption = "gccMCChkBS"
        Me.gccMCChkBS.FieldName = "CheckBS"
        Me.gccMCChkBS.Name = "gccMCChkBS"
        Me.gccMCChkBS.Visible = True
        Me.gccMCChkBS.VisibleIndex = 14
        '
        'gccMCChkZeroAll
        '
        Me.gccMCChkZeroAll.Caption = "gccMCChkZeroAll"
        Me.gccMCChkZeroAll.FieldName = "CheckZeroAll"
        Me.gccMCChkZeroAll.Name = "gccMCChkZeroAll"
        Me.gccMCChkZeroAll.Visible = True
        Me.gccMCChkZeroAll.VisibleIndex = 15
        '
        'gccMCChkBFTB
        '
        Me.gccMCChkBFTB.Caption = "gccMCChkBFTB"
        Me.gccMCChkBFTB.FieldName = "CheckBFTB"
        Me.gccMCChkBFTB.Name = "gccMCChkBFTB"
        Me.gccMCChkBFTB.Visible = True
        Me.gccMCChkBFTB.VisibleIndex = 16
        '
        'gccMCChkVal
        '
        Me.gccMCChkVal.Caption = "gccMCChkVal"
        Me.gccMCChkVal.FieldName = "CheckVal"
        Me.gccMCChkVal.Name = "gccMCChkVal"
        Me.gccMCChkVal.Visible = True
        Me.gccMCChkVal.VisibleIndex = 17
        '
        'gccMCCloseFlag
        '
        Me.gccMCCloseFlag.Caption = "gccMCCloseFlag"
        Me.gccMCCloseFlag.FieldName = "CloseFlag"
        Me.gccMCCloseFlag.Name = "gccMCCloseFlag"
        Me.gccMCCloseFlag.Visible = True
        Me.gccMCCloseFlag.VisibleIndex = 18
        '
        'gccMCProgress
        '
        Me.gccMCProgress.Caption = "gccMCProgress"
        Me.gccMCProgress.ColumnEdit = Me.RPMCCloseUPProgress
        Me.gccMCProgress.FieldName = "Progress"
        Me.gccMCProgress.Name = "gccMCProgress"
        Me.gccMCProgress.Visible = True
        Me.gccMCProgress.VisibleIndex = 19
        '
        'GridView1
        '
        Me.GridView1.GridControl = Me.GridMain
        Me.GridView1.Name = "GridView1"
        '
        'GridView2
        '
        Me.GridView2.GridControl = Me.GridMain
        Me.GridView2.Name = "GridView2"
        '
        'PanelControl1
        '
        Me.PanelControl1.Controls.Add(Me.MemoEditGeneral)
        Me.PanelControl1.Controls.Add(Me.MemoEditFail)
        Me.PanelControl1.Controls.Add(Me.MemoEditSuccess)
        Me.PanelControl1.Dock = System.Windows.Forms.DockStyle.Fill
        Me.PanelControl1.Location = New System.Drawing.Point(0, 0)
        Me.PanelControl1.Name = "PanelControl1"
        Me.PanelControl1.Size = New System.Drawing.Size(900, 136)
        Me.PanelControl1.TabIndex = 0
        '
        'MemoEditSuccess
        '
        Me.MemoEditSuccess.Dock = System.Windows.Forms.DockStyle.Left
        Me.MemoEditSuccess.Name = "MemoEditSuccess"
        Me.MemoEditSuccess.Properties.ReadOnly = True
        Me.MemoEditSuccess.Size = New System.Drawing.Size(298, 132)
        Me.MemoEditSuccess.TabIndex = 29
        '
        'MemoEditGeneral
        '
        Me.MemoEditGeneral.Dock = System.Windows.Forms.DockStyle.Fill
        Me.MemoEditGeneral.Name = "MemoEditGeneral"
        Me.MemoEditGeneral.Properties.ReadOnly = True
        Me.MemoEditGeneral.Size = New System.Drawing.Size(298, 132)
        Me.MemoEditGeneral.TabIndex = 30
        '
        'MemoEditFail
        '
        Me.MemoEditFail.Dock = System.Windows.Forms.DockStyle.Right
        Me.MemoEditFail.Name = "MemoEditFail"
        Me.MemoEditFail.Properties.ReadOnly = True
        Me.MemoEditFail.Size = New System.Drawing.Size(298, 132)
        Me.MemoEditFail.TabIndex = 31
        '
        'UcRUPProcUnitPricing
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.Controls.Add(Me.SplitContainerControl1)
        Me.Controls.Add(Me.grpUnitPricing)
        Me.Name = "UcRUPProcUnitPricing"
        Me.Size = New System.Drawing.Size(900, 660)
        CType(Me.grpUnitPricing, System.ComponentModel.ISupportInitialize).EndInit()
        Me.grpUnitPricing.ResumeLayout(False)
        Me.grpUnitPricing.PerformLayout()
        CType(Me.cboPricingMode.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.CmbFundCycle.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.CmbFundGrp.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.CheckAllFunds.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.CheckForeign.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.DateEditPricingDate.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.RadioGrpCloseFlag.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.RadioGrpUTFlag.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.RadioGrpUPType.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.CheckAll.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.MemoEditSuccess.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.MemoEditGeneral.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.MemoEditFail.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.GridMain, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.BandedGridView1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.RepositoryItemCheckEdit1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.RPCloseUPProgress, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.gvMultiClass, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.RPMCCloseUPProgress, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.GridView1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.GridView2, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PanelControl1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.PanelControl1.ResumeLayout(False)
        Me.SplitContainerControl1.ResumeLayout(False)
        Me.ResumeLayout(False)

    End Sub


    Friend WithEvents GridBand2 As DevExpress.XtraGrid.Views.BandedGrid.GridBand
    Friend WithEvents GridBand3 As DevExpress.XtraGrid.Views.BandedGrid.GridBand
    Friend WithEvents GridView1 As DevExpress.XtraGrid.Views.Grid.GridView
    Friend WithEvents btnReOpenUP As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents RadioGrpCloseFlag As DevExpress.XtraEditors.RadioGroup
    Friend WithEvents CmbFundCycle As FendarenControls.FendarenLookUpEdit
    Friend WithEvents BtnCloseFund As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents CmbFundGrp As FendarenControls.FendarenLookUpEdit
    Friend WithEvents BtnGenerate As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents BtnShow As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents DateEditPricingDate As DevExpress.XtraEditors.DateEdit
    Friend WithEvents btnInput As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents grpUnitPricing As DevExpress.XtraEditors.GroupControl
    Friend WithEvents LblFundCycle As DevExpress.XtraEditors.LabelControl
    Friend WithEvents LblPricingDate As DevExpress.XtraEditors.LabelControl
    Friend WithEvents LblFundCode As DevExpress.XtraEditors.LabelControl
    Friend WithEvents btnPayment As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents LblPricingMode As DevExpress.XtraEditors.LabelControl
    Friend WithEvents cboPricingMode As DevExpress.XtraEditors.ComboBoxEdit
    Friend WithEvents SplitContainerControl1 As DevExpress.XtraEditors.SplitContainerControl
    Friend WithEvents GridMain As DevExpress.XtraGrid.GridControl
    Friend WithEvents BandedGridView1 As DevExpress.XtraGrid.Views.BandedGrid.BandedGridView
    Friend WithEvents chkSelect As DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn
    Friend WithEvents qValDate As DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn
    Friend WithEvents LastValDate As DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn
    Friend WithEvents Frequency As DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn
    Friend WithEvents qFundCode As DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn
    Friend WithEvents BuyPrice As DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn
    Friend WithEvents NAV As DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn
    Friend WithEvents PriceChange As DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn
    Friend WithEvents CheckBS As DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn
    Friend WithEvents CheckTB As DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn
    Friend WithEvents CheckZero As DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn
    Friend WithEvents CheckZeroAll As DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn
    Friend WithEvents CloseFlag As DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn
    Friend WithEvents FundName As DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn
    Friend WithEvents GridView2 As DevExpress.XtraGrid.Views.Grid.GridView
    Friend WithEvents PanelControl1 As DevExpress.XtraEditors.PanelControl
    Friend WithEvents MemoEditGeneral As DevExpress.XtraEditors.MemoEdit
    Friend WithEvents MemoEditSuccess As DevExpress.XtraEditors.MemoEdit
    Friend WithEvents CheckAll As DevExpress.XtraEditors.CheckEdit
    Friend WithEvents MemoEditFail As DevExpress.XtraEditors.MemoEdit
    Friend WithEvents CheckAllFunds As DevExpress.XtraEditors.CheckEdit
    Friend WithEvents BtnChangeDate As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents CheckForeign As DevExpress.XtraEditors.CheckEdit
    Friend WithEvents btnPriceChange As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents BtnUpdDormant As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents btnEODLock As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents Progress As DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn
    Friend WithEvents RepositoryItemCheckEdit1 As DevExpress.XtraEditors.Repository.RepositoryItemCheckEdit
    Friend WithEvents RPCloseUPProgress As DevExpress.XtraEditors.Repository.RepositoryItemProgressBar
    Friend WithEvents btnMultiClassCALSAVO As DevExpress.XtraEditors.SimpleButton
End Class
