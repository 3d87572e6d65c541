' Declares the designer-generated half of a DevExpress user control: a grid view and its columns,
' two banded-grid columns with their band, a progress-bar cell editor, two buttons, two radio
' groups and a few state fields. It also defines disposal of the designer's component container.
' The controls are declared Friend WithEvents so event handlers can attach to them through Handles
' clauses.
Imports DevExpress.XtraEditors
Imports DevExpress.XtraEditors.Repository
Imports DevExpress.XtraEditors.Controls
Imports DevExpress.XtraPivotGrid
Imports DevExpress.XtraGrid
Imports DevExpress.XtraGrid.Views
Imports DevExpress.XtraGrid.Views.Grid
Imports DevExpress.XtraGrid.Columns

Imports ZallaNia.cMultilingual
Imports FendarenCommonLib.CommonFuctionClass
Imports FendarenCommonLib.CommonFunctions

<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Public Class UcRUPProcUnitPricing
    Inherits DevExpress.XtraEditors.XtraUserControl

    'Required by the Windows Form Designer
    Private components As System.ComponentModel.IContainer

    Friend WithEvents gvMultiClass As DevExpress.XtraGrid.Views.Grid.GridView
    Friend WithEvents gccMCValDate As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents gccMCFundCode As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents gccMCBuyPrice As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents gccMCPriceChange As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents gccMCNAV As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents gccMCCloseFlag As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents gccMCFundName As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents gccMCChkZero As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents gccMCChkTB As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents gccMCChkBS As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents gccMCChkZeroAll As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents gccMCFrequency As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents gccMCLastValDate As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents gccMCProgress As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents gccMCType As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents gccMCBaseFundCode As DevExpress.XtraGrid.Columns.GridColumn
    ''' <summary>
    ''' This repository item is an in-place editor, so it has no effect until a grid column points
    ''' to it through ColumnEdit; the column then shows its value as a progress bar.
    ''' </summary>
    Friend WithEvents RPMCCloseUPProgress As DevExpress.XtraEditors.Repository.RepositoryItemProgressBar
    Friend WithEvents gccMCGrpValDate As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents btnUPJournalCALSAVO As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents btnUPMCCur As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents gccUnitRatio As DevExpress.XtraGrid.Columns.GridColumn
    ''' <summary>
    ''' These two columns are BandedGridColumn rather than GridColumn, so they are laid out only
    ''' inside a banded grid view, under a band such as GridBand1.
    ''' </summary>
    Friend WithEvents CheckBFTB As DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn
    Friend WithEvents CheckVal As DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn
    Friend WithEvents gccMCChkBFTB As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents gccMCChkVal As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents gccBaseCurNAV As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents gccCurrencyCode As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents GridBand1 As DevExpress.XtraGrid.Views.BandedGrid.GridBand
    Friend WithEvents RadioGrpUTFlag As DevExpress.XtraEditors.RadioGroup
    Friend WithEvents RadioGrpUPType As DevExpress.XtraEditors.RadioGroup

    ''' <summary>
    ''' In a class, Dim declares Private fields; until they are assigned, the strings hold Nothing
    ''' and the booleans False.
    ''' </summary>
    Dim path As String
    Dim sFile As String
    Dim isOpen As Boolean
    Dim bFMS As Boolean

    ''' <summary>
    ''' Holds Nothing until assigned, so reading a member through it before then throws a
    ''' NullReferenceException.
    ''' </summary>
    Private InvIndex As MyInvisibleIndexes

    'UserControl overrides dispose to clean up the component list.
    <System.Diagnostics.DebuggerNonUserCode()> _
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        ' When disposing is False the call comes from the finalizer, where managed objects must
        ' not be touched. The Nothing check covers controls whose designer created no component
        ' container.
        If disposing AndAlso components IsNot Nothing Then
            components.Dispose()
        End If
        ' The base call releases the control's window handle and its child controls, so it must
        ' run on both paths.
        MyBase.Dispose(disposing)
    End Sub

End Class
