' Extends the Enterprise Library text formatter so that the stack trace is omitted and the
' exception type is written as an indented line with its full name.
Imports System.IO
Imports Microsoft.Practices.EnterpriseLibrary.ExceptionHandling

Public Class AppTextExceptionFormatter
    Inherits TextExceptionFormatter

    Public Sub New(ByVal writer As TextWriter, ByVal exception As Exception, ByVal handlingInstanceID As Guid)
        MyBase.New(writer, exception, handlingInstanceID)
    End Sub


    Protected Overrides Sub WriteStackTrace(ByVal stackTrace As String)

    End Sub

    Protected Overrides Sub WriteExceptionType(ByVal exceptionType As Type)
        Indent()
        Writer.WriteLine("Type : {0}", exceptionType.FullName)
    End Sub

End Class
