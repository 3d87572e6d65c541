''' <summary>
''' The wait form that SplashScreenManager.ShowForm(…, GetType(FormProcessing), …) shows while a
''' long task runs; the caller sets its caption and description.
''' </summary>
Public Class FormProcessing
    Inherits DevExpress.XtraWaitForm.WaitForm

End Class
