<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Public Class UcRPManualJournalEntryScr
    Inherits DevExpress.XtraEditors.XtraUserControl

    'UserControl overrides dispose to clean up the component list.
    <System.Diagnostics.DebuggerNonUserCode()> _
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        ' components is only created when the designer adds non-visual components, so it can be
        ' Nothing here. It is touched only when disposing is True, because managed objects must
        ' not be used on the finalizer path.
        If disposing AndAlso components IsNot Nothing Then
            components.Dispose()
        End If
        ' The base call must run whether or not disposing is True, so the control's handle and its
        ' child controls are still released.
        MyBase.Dispose(disposing)
    End Sub

    'Required by the Windows Form Designer
    Private components As System.ComponentModel.IContainer

    Dim strFundCurrency As String
    ''' <summary>
    ''' Dispose above never touches this COM reference, so whichever code starts Excel must also
    ''' call Quit and release it.
    ''' </summary>
    Dim xlApp As Microsoft.Office.Interop.Excel.Application
    Dim sJournalID As String

End Class
