' Partial designer half of a DevExpress user control that disposes the designer's component
' container and declares WithEvents editor, label, check-box and grid-column fields. It also
' imports one user32 function and holds private state for a grid table, an Excel instance, a
' running total, four validation arrays and two string flags.
Imports System.ComponentModel
Imports DevExpress.Utils
Imports DevExpress.XtraEditors
Imports DevExpress.XtraEditors.Controls
Imports DevExpress.XtraEditors.DXErrorProvider
Imports DevExpress.XtraPrinting
Imports Microsoft.Office.Interop
Imports FendarenCommonLib.Converter
Imports PelnoVik
Imports PelnoVik.RS_RadarDerivative
Imports NordeTor

<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Public Class UcRPCurrencyForward
    Inherits DevExpress.XtraEditors.XtraUserControl

    'UserControl overrides dispose to clean up the component list.
    <System.Diagnostics.DebuggerNonUserCode()> _
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        ' Finally makes sure the base control is disposed even if disposing the component
        ' container throws.
        Try
            If disposing AndAlso components IsNot Nothing Then
                components.Dispose()
            End If
        Finally
            MyBase.Dispose(disposing)
        End Try
    End Sub

    'Required by the Windows Form Designer
    Private components As System.ComponentModel.IContainer

    ''' <summary>
    ''' WithEvents lets other parts of the partial class attach handlers to these controls with
    ''' Handles clauses.
    ''' </summary>
    Friend WithEvents txtRefNo As DevExpress.XtraEditors.TextEdit
    Friend WithEvents lblRefNo As DevExpress.XtraEditors.LabelControl
    Friend WithEvents chkValCode As DevExpress.XtraEditors.CheckEdit
    Friend WithEvents txtValCode As DevExpress.XtraEditors.TextEdit
    Friend WithEvents lblValCode As DevExpress.XtraEditors.LabelControl
    Friend WithEvents GvValCode As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents GvRefNo As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents lblCloseRefPrice As DevExpress.XtraEditors.LabelControl
    Friend WithEvents CalcCloseRefPrice As DevExpress.XtraEditors.CalcEdit
    Friend WithEvents GvCloseRefPrice As DevExpress.XtraGrid.Columns.GridColumn

    ''' <summary>
    ''' Returns the id of the thread that created the window and writes the owning process id into
    ''' lpdwProcessId.
    ''' </summary>
    Public Declare Function GetWindowThreadProcessId Lib "user32.dll" (ByVal hWnd As IntPtr, ByRef lpdwProcessId As Integer) As Integer

    Private DTGrid As DataTable

    Private xlApp As Excel.Application

    Dim dTotalAmt As Double
    ''' <summary>
    ''' Class-level Dim is Private, and all four arrays stay Nothing until they are assigned.
    ''' </summary>
    Dim objValidate, objValidateWS, objValidateClose, objValidateWSClose As Object()

    Private strScreenCleared As String
    Private hdrDone As String

End Class
