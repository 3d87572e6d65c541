Imports System.IO

''' <summary>
''' The program's start, the captions of the language in use and the folder where reports fetched
''' from the server are written.
''' </summary>
Module MainMdl

    Public MYLanguage As New ZallaNia.Class_EN_US

    ''' <summary>
    ''' The login, then the main window of the user signed in.
    ''' </summary>
    Public Sub Main()
        Application.EnableVisualStyles()
        If New FormLogin().ShowDialog() = DialogResult.OK Then
            Application.Run(My.Forms.FormOnePortFolioMain)
        End If
    End Sub

    ''' <summary>
    ''' The local folder for report files downloaded from the server; it is created when missing.
    ''' </summary>
    Public Function getLocalReportDirectory() As String
        Dim sPath As String = Path.Combine(Environment.GetFolderPath(Environment.SpecialFolder.LocalApplicationData), "ObreRo", "Report")
        Directory.CreateDirectory(sPath)
        Return sPath
    End Function

End Module
