' Designer-side part of a DevExpress user control that disposes the designer's component container
' and declares the grid table, currency string and object arrays the rest of the class shares.
Imports System.Data
Imports System.Data.SqlClient
Imports DevExpress.XtraEditors
Imports DevExpress.XtraEditors.Controls
Imports DevExpress.XtraEditors.DXErrorProvider
Imports System.Transactions
Imports System.Math
Imports ZallaNia
Imports FendarenCommonLib.Lib.CustomCalculation
Imports WeknowUdont
Imports DevExpress.Office.Utils
Imports DevExpress.Office.Utils.DXMathUtils
Imports DevExpress.Office.Utils.OfficeZipStreamConsts
Imports DevExpress.Office.Utils.RelsNamespaces
Imports DevExpress.XtraEditors.ItemPopupForm
Imports FendarenCommonLib.Lib.Interest_Values

<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Public Class UcRPCurrencyForwardBO
    Inherits DevExpress.XtraEditors.XtraUserControl

    'UserControl overrides dispose to clean up the component list.
    <System.Diagnostics.DebuggerNonUserCode()> _
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        Try
            ' Components are released only on an explicit Dispose, not from finalization, and only
            ' if a container exists.
            If disposing AndAlso components IsNot Nothing Then
                components.Dispose()
            End If
        Finally
            ' Sits in Finally so the base control is disposed even if releasing the components
            ' throws.
            MyBase.Dispose(disposing)
        End Try
    End Sub

    'Required by the Windows Form Designer
    Private components As System.ComponentModel.IContainer

    Private DTGrid As DataTable
    Private sGlobalCurrency As String
    ''' <summary>
    ''' Each name here is a separate Object array, and each stays Nothing until assigned.
    ''' </summary>
    Private objValidate(), objValidateWS(), objValidateClose(), objValidateWSClose() As Object
    Private objClose() As Object

End Class
