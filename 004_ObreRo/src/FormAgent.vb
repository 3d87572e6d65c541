' Holds the designer-managed part of a DevExpress form: its lookup, text, combo and picture
' editors, labels, header panel, save button and validation provider, plus the component container
' that is disposed along with the form.
Imports DevExpress.XtraBars
Imports DevExpress.XtraEditors.Controls
Imports FendarenControls
Imports FendarenCommonLib
Imports DevExpress.XtraGrid.Views.Grid
Imports System.IO.Compression
Imports DevExpress
Imports ZallaNia
Imports DevExpress.XtraEditors
Imports DevExpress.XtraEditors.DXErrorProvider
Imports NordeTor
<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Public Class FormAgent
    Inherits DevExpress.XtraEditors.XtraForm

    'Form overrides dispose to clean up the component list.
    <System.Diagnostics.DebuggerNonUserCode()> _
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        ' The container is disposed only on an explicit dispose call, not from finalization, and
        ' the null check covers a form that has no designer components.
        If disposing AndAlso components IsNot Nothing Then
            components.Dispose()
        End If
        ' The base form is disposed in both cases, so its own resources are released even when the
        ' container step is skipped.
        MyBase.Dispose(disposing)
    End Sub

    'Required by the Windows Form Designer
    Private components As System.ComponentModel.IContainer

    Friend WithEvents CmbAgentCom As FendarenControls.FendarenLookUpEdit
    Friend WithEvents LblAgencyCode As DevExpress.XtraEditors.LabelControl
    Friend WithEvents TxtCode As DevExpress.XtraEditors.TextEdit
    Friend WithEvents LblCode As DevExpress.XtraEditors.LabelControl
    Friend WithEvents LblAgentName As DevExpress.XtraEditors.LabelControl
    Friend WithEvents TxtAgentName As DevExpress.XtraEditors.TextEdit
    Friend WithEvents PcHeader As DevExpress.XtraEditors.PanelControl
    Friend WithEvents LblTitle As DevExpress.XtraEditors.LabelControl
    ''' <summary>
    ''' As a DXValidationProvider, this can hold validation rules for the editors declared here and
    ''' show their failures beside them.
    ''' </summary>
    Friend WithEvents dvpData As DevExpress.XtraEditors.DXErrorProvider.DXValidationProvider
    Friend WithEvents cmbFXSource As DevExpress.XtraEditors.ComboBoxEdit
    Friend WithEvents BtnSave As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents PicHeader As DevExpress.XtraEditors.PictureEdit
    Friend WithEvents cmbRank As FendarenControls.FendarenLookUpEdit

    Private m_Code As String
    Private m_Mode As String
    Dim g_dtBizDate As DateTime
    Dim g_dtDefDate As DateTime

End Class
