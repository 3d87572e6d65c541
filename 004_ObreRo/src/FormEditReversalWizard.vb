' Declares the designer-created parts of a DevExpress XtraForm, namely repository in-place editors
' (calculators, a marquee progress bar, a radio group and a combo box) and a grid view with its
' columns, along with form-level state held in two object arrays, a DataView, a selection string
' and a selected row index.
Imports System.Data.SqlClient
Imports RiskkCommonLib
Imports System.ComponentModel
Imports Newtonsoft

<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Public Class FormEditReversalWizard
    Inherits DevExpress.XtraEditors.XtraForm

    'Required by the Windows Form Designer
    Private components As System.ComponentModel.IContainer

    ''' <summary>
    ''' WithEvents lets Handles clauses bind to these editors, and assigning a new instance to the
    ''' field moves those handlers off the old one.
    ''' </summary>
    Friend WithEvents RepositoryItemCalcEdit1 As DevExpress.XtraEditors.Repository.RepositoryItemCalcEdit
    Friend WithEvents RepositoryItemCalcEdit2 As DevExpress.XtraEditors.Repository.RepositoryItemCalcEdit
    Friend WithEvents RepositoryItemCalcEdit3 As DevExpress.XtraEditors.Repository.RepositoryItemCalcEdit
    Friend WithEvents RepositoryItemCalcEdit5 As DevExpress.XtraEditors.Repository.RepositoryItemCalcEdit
    Friend WithEvents RepositoryItemCalcEdit4 As DevExpress.XtraEditors.Repository.RepositoryItemCalcEdit
    Friend WithEvents rpgMarpgrbarStatus As DevExpress.XtraEditors.Repository.RepositoryItemMarqueeProgressBar
    ''' <summary>
    ''' Columns below are designer fields only and show no grid binding here.
    ''' </summary>
    Friend WithEvents gvSettStatus As DevExpress.XtraGrid.Views.Grid.GridView
    Friend WithEvents GridColumn63 As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents GridColumn66 As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents GridColumn71 As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents GridColumn73 As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents GridColumn39 As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents GridColumn40 As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents GridColumn37 As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents GridColumn42 As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents GridColumn41 As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents gvColSettleID As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents gvColSelect As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents RepositoryItemRadioGroup1 As DevExpress.XtraEditors.Repository.RepositoryItemRadioGroup
    Friend WithEvents gvColReversalDate As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents gccOtherFees As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents gccInvType As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents RepositoryItemComboBox1 As DevExpress.XtraEditors.Repository.RepositoryItemComboBox
    Friend WithEvents gvColSellYTM As DevExpress.XtraGrid.Columns.GridColumn

    ''' <summary>
    ''' Class-level Dim makes these arrays Private, and they stay Nothing until sized or assigned.
    ''' </summary>
    Dim arObjLock_All() As Object
    Dim arObjUnlock_All() As Object


    ''' <summary>
    ''' A DataView filters and sorts its DataTable's rows without copying them, and this one stays
    ''' Nothing until assigned.
    ''' </summary>
    Private filteredDataView As DataView
    Private sSelection As String
    ''' <summary>
    ''' An Integer field starts at 0, which is also the first row's handle in a DevExpress grid.
    ''' </summary>
    Private irowSelected As Integer
End Class
