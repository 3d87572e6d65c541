' Declares the designer-held controls of a DevExpress user control: a group control, a grid
' control with a grid view, two labelled radio groups, panels, three buttons, the grid column
' objects and two repository editors. Dispose releases the designer's component container before
' the base control is disposed. Every field is Friend WithEvents, so methods in this class can
' bind to the controls' events with Handles clauses.
Imports DevExpress.XtraEditors
Imports DevExpress.XtraGrid.Views.Grid
Imports PelnoVik
Imports FendarenCommonLib
Imports Newtonsoft.Json
Imports NordeTor


<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Public Class UCRPPlacementBatchUpload
    Inherits DevExpress.XtraEditors.XtraUserControl

    'UserControl overrides dispose to clean up the component list.
    <System.Diagnostics.DebuggerNonUserCode()> _
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        ' When disposing is False (finalizer path), managed components are left alone. The Nothing
        ' check covers a control whose designer never created the container, so no
        ' NullReferenceException is raised.
        If disposing AndAlso components IsNot Nothing Then
            components.Dispose()
        End If
        ' Called on both paths and after the container is released, so the base XtraUserControl
        ' still frees its own handle and child controls.
        MyBase.Dispose(disposing)
    End Sub

    'Required by the Windows Form Designer
    Private components As System.ComponentModel.IContainer

    Friend WithEvents gcPlacementBatchUpload As DevExpress.XtraEditors.GroupControl
    Friend WithEvents gcPlacement As DevExpress.XtraGrid.GridControl
    ''' <summary>
    ''' GridView is the DevExpress view type that lays a GridControl's data out as rows and columns.
    ''' </summary>
    Friend WithEvents gvPlacement As DevExpress.XtraGrid.Views.Grid.GridView
    Friend WithEvents lblOmnibus As DevExpress.XtraEditors.LabelControl
    ''' <summary>
    ''' A RadioGroup allows exactly one item to be selected at a time.
    ''' </summary>
    Friend WithEvents rgOmnibus As DevExpress.XtraEditors.RadioGroup
    Friend WithEvents lblOffice As DevExpress.XtraEditors.LabelControl
    Friend WithEvents rgOffice As DevExpress.XtraEditors.RadioGroup
    Friend WithEvents PanelControl1 As DevExpress.XtraEditors.PanelControl
    Friend WithEvents PanelControl2 As DevExpress.XtraEditors.PanelControl
    ''' <summary>
    ''' WithEvents on these buttons lets Click handlers attach declaratively.
    ''' </summary>
    Friend WithEvents btnUpload As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents btnGenerateFile As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents btnBatchUpload As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents Panel1 As System.Windows.Forms.Panel
    Friend WithEvents gcSelection As DevExpress.XtraGrid.Columns.GridColumn
    ''' <summary>
    ''' A repository item is an in-place editor that grid columns can share; this one edits values
    ''' as check boxes.
    ''' </summary>
    Friend WithEvents RepositoryItemCheckEdit1 As DevExpress.XtraEditors.Repository.RepositoryItemCheckEdit
    Friend WithEvents gcFund As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents gcTenor As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents gcPlaceDate As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents gcMaturityDate As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents gcAmount As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents gcRate As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents gcProfit As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents gcAdjustment As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents gcTotal As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents gcFIDealer As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents gcFI As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents gcCashType As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents gcCurrency As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents gcBankAcc As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents gcAccruedValuation As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents gcRemark As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents gcStock As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents gcCustodian As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents gcKeyInDate As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents gcKeyInBy As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents gcGroup As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents gcRollFlag As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents gcMaturityPrinciple As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents gcMaturityProfit As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents gcCashLeft As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents gcAccPlaceDate As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents gcAccMaturedate As DevExpress.XtraGrid.Columns.GridColumn
    ''' <summary>
    ''' CalcEdit is a numeric editor with a drop-down calculator, usable by grid columns as an
    ''' in-place editor.
    ''' </summary>
    Friend WithEvents RepositoryItemCalcEdit1 As DevExpress.XtraEditors.Repository.RepositoryItemCalcEdit
    Friend WithEvents gcVeto As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents gcLimitThreshold As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents gcLimitRuleMax As DevExpress.XtraGrid.Columns.GridColumn
    ''' <summary>
    ''' Like every GridColumn field here, this is only a declaration; its caption, field binding and
    ''' parent view are set elsewhere in the class.
    ''' </summary>
    Friend WithEvents gcTempTranID As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents gcLimitTenor As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents gcFundFullAmount As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents gcCycle As DevExpress.XtraGrid.Columns.GridColumn

End Class
