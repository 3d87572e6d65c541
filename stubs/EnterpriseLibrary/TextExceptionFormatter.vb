' Stands in for the Enterprise Library text exception formatter
' (Microsoft.Practices.EnterpriseLibrary.ExceptionHandling.TextExceptionFormatter), the base that a
' program derives from to change how parts of an exception are written.
Imports System.IO

Namespace ExceptionHandling

    Public Class TextExceptionFormatter
        Private ReadOnly ExceptionToFormat As Exception
        Private ReadOnly HandlingInstanceId As Guid
        Private Depth As Integer

        Public Sub New(ByVal writer As TextWriter, ByVal exception As Exception, ByVal handlingInstanceId As Guid)
            Me.Writer = writer
            ExceptionToFormat = exception
            Me.HandlingInstanceId = handlingInstanceId
        End Sub

        Protected ReadOnly Property Writer As TextWriter

        ''' <summary>Writes the exception and each inner one, indented one step more.</summary>
        Public Sub Format()
            Writer.WriteLine("HandlingInstanceID: {0}", HandlingInstanceId)
            Dim current As Exception = ExceptionToFormat
            Depth = 0
            Do While current IsNot Nothing
                WriteExceptionType(current.GetType())
                Indent()
                Writer.WriteLine("Message : {0}", current.Message)
                WriteStackTrace(current.StackTrace)
                current = current.InnerException
                Depth += 1
            Loop
        End Sub

        Protected Overridable Sub WriteExceptionType(ByVal exceptionType As Type)
            Indent()
            Writer.WriteLine("Type : {0}", exceptionType.AssemblyQualifiedName)
        End Sub

        Protected Overridable Sub WriteStackTrace(ByVal stackTrace As String)
            Indent()
            Writer.WriteLine("Stack Trace : {0}", stackTrace)
        End Sub

        ''' <summary>One tab per level of inner exception.</summary>
        Protected Sub Indent()
            Writer.Write(New String(ControlChars.Tab, Depth))
        End Sub
    End Class

End Namespace
