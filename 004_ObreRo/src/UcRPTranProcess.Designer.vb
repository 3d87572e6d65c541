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
