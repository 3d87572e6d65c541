Partial Class UcRPManualJournalEntryScr
    Inherits DevExpress.XtraEditors.XtraUserControl

    '
    'pLeft
    '
    Friend WithEvents pLeft As DevExpress.XtraEditors.PanelControl
    '
    'grpFund
    '
    Friend WithEvents grpFund As DevExpress.XtraEditors.GroupControl
    '
    'CmbFundCode
    '
    Friend WithEvents CmbFundCode As FendarenControls.FendarenLookUpEdit
    '
    'lblFundCode
    '
    Friend WithEvents lblFundCode As DevExpress.XtraEditors.LabelControl
    '
    'pRight
    '
    Friend WithEvents pRight As DevExpress.XtraEditors.PanelControl
    '
    'lblCurrency
    '
    Friend WithEvents lblCurrency As DevExpress.XtraEditors.LabelControl
    '
    'CmbCurrency
    '
    Friend WithEvents CmbCurrency As FendarenControls.FendarenLookUpEdit
    '
    'lblAccDate
    '
    Friend WithEvents lblAccDate As DevExpress.XtraEditors.LabelControl
    '
    'dtpAccDate
    '
    Friend WithEvents dtpAccDate As DevExpress.XtraEditors.DateEdit
    '
    'grpLedger
    '
    Friend WithEvents grpLedger As DevExpress.XtraEditors.GroupControl
    '
    'lblAmount
    '
    Friend WithEvents lblAmount As DevExpress.XtraEditors.LabelControl
    '
    'calAmount
    '
    Friend WithEvents calAmount As DevExpress.XtraEditors.CalcEdit
    '
    'lblLedgerType
    '
    Friend WithEvents lblLedgerType As DevExpress.XtraEditors.LabelControl
    '
    'CmbLedgerType
    '
    Friend WithEvents CmbLedgerType As DevExpress.XtraEditors.ComboBoxEdit
    '
    'lblLedgerDesc
    '
    Friend WithEvents lblLedgerDesc As DevExpress.XtraEditors.LabelControl
    '
    'mmDescription
    '
    Friend WithEvents mmDescription As DevExpress.XtraEditors.MemoEdit
    '
    'lblAccCode
    '
    Friend WithEvents lblAccCode As DevExpress.XtraEditors.LabelControl
    Friend WithEvents CmbAccountCode As FendarenControls.FendarenLookUpEdit
    '
    'grpLedgerEntrys
    '
    Friend WithEvents grpLedgerEntrys As DevExpress.XtraEditors.GroupControl
    '
    'pButton
    '
    Friend WithEvents pButton As DevExpress.XtraEditors.PanelControl
    '
    'grpChecking
    '
    Friend WithEvents grpChecking As DevExpress.XtraEditors.GroupControl
    '
    'pChecking
    '
    Friend WithEvents pChecking As DevExpress.XtraEditors.PanelControl
    '
    'lblTotalCredit
    '
    Friend WithEvents lblTotalCredit As DevExpress.XtraEditors.LabelControl
    '
    'lblTotalDebit
    '
    Friend WithEvents lblTotalDebit As DevExpress.XtraEditors.LabelControl
    '
    'gcLedger
    '
    Friend WithEvents gcLedger As DevExpress.XtraGrid.GridControl
    '
    'GridView
    '
    Friend WithEvents GridView As DevExpress.XtraGrid.Views.Grid.GridView
    '
    'GridView2
    '
    Friend WithEvents GridView2 As DevExpress.XtraGrid.Views.Grid.GridView
    '
    'lblOutOfBalance
    '
    Friend WithEvents lblOutOfBalance As DevExpress.XtraEditors.LabelControl
    '
    'btnMJournalSave
    '
    Friend WithEvents btnMJournalSave As DevExpress.XtraEditors.SimpleButton
    '
    'dvpFundDetail
    '
    Friend WithEvents dvpFundDetail As DevExpress.XtraEditors.DXErrorProvider.DXValidationProvider
    Friend WithEvents dvpLedger As DevExpress.XtraEditors.DXErrorProvider.DXValidationProvider
    Friend WithEvents gvColFundCode As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents gvColGLCode As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents gvColAccount As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents gvColDebit As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents gvColCredit As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents gvColDescription As DevExpress.XtraGrid.Columns.GridColumn
    '
    'calOutOfBalance
    '
    Friend WithEvents calOutOfBalance As DevExpress.XtraEditors.CalcEdit
    '
    'calTotalCredit
    '
    Friend WithEvents calTotalCredit As DevExpress.XtraEditors.CalcEdit
    '
    'calTotalDebit
    '
    Friend WithEvents calTotalDebit As DevExpress.XtraEditors.CalcEdit
    Friend WithEvents RepositoryItemCalcEdit1 As DevExpress.XtraEditors.Repository.RepositoryItemCalcEdit
    Friend WithEvents RepositoryItemCalcEdit2 As DevExpress.XtraEditors.Repository.RepositoryItemCalcEdit
    Friend WithEvents gvcolSelection As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents RepositoryItemPictureEdit1 As DevExpress.XtraEditors.Repository.RepositoryItemPictureEdit
    '
    'RepositoryItemButtonEdit1
    '
    Friend WithEvents RepositoryItemButtonEdit1 As DevExpress.XtraEditors.Repository.RepositoryItemButtonEdit
    '
    'btnAddLedger
    '
    Friend WithEvents btnAddLedger As DevExpress.XtraEditors.SimpleButton
    '
    'grpJournalMode
    '
    Friend WithEvents grpJournalMode As DevExpress.XtraEditors.GroupControl
    '
    'btnBatchUpload
    '
    Friend WithEvents btnBatchUpload As DevExpress.XtraEditors.SimpleButton
    '
    'btnSingleEntry
    '
    Friend WithEvents btnSingleEntry As DevExpress.XtraEditors.SimpleButton
    '
    'btnReset
    '
    Friend WithEvents btnReset As DevExpress.XtraEditors.SimpleButton
    '
    'lblErrorFundList
    '
    Friend WithEvents lblErrorFundList As DevExpress.XtraEditors.LabelControl
    '
    'btnSavePrint
    '
    Friend WithEvents btnSavePrint As DevExpress.XtraEditors.SimpleButton
    '
    'DataGridLink1
    '
    Friend WithEvents DataGridLink1 As DevExpress.XtraPrintingLinks.DataGridLink
    '
    'btnPrint
    '
    Friend WithEvents btnPrint As DevExpress.XtraEditors.SimpleButton
    '
    'lblAssetAccCode
    '
    Friend WithEvents lblAssetAccCode As DevExpress.XtraEditors.LabelControl
    '
    'cmbAssetAccCode
    '
    Friend WithEvents cmbAssetAccCode As FendarenControls.FendarenLookUpEdit
    '
    'gvColAssetAccCode
    '
    Friend WithEvents gvColAssetAccCode As DevExpress.XtraGrid.Columns.GridColumn
    '
    'grpOptional
    '
    Friend WithEvents grpOptional As DevExpress.XtraEditors.GroupControl
    Friend WithEvents lblReferenceID As DevExpress.XtraEditors.LabelControl
    Friend WithEvents txtReferenceID As DevExpress.XtraEditors.TextEdit
    Friend WithEvents chkPymtJournal As DevExpress.XtraEditors.CheckEdit
End Class
