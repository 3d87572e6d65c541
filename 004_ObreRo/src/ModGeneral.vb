' Checks whether a file path can be used before a file operation and builds a user-facing message
' when it cannot. CheckFileAccess first calls IsServerReady. Mode "R" then requires only that the
' file exists, while "W" also requires an exclusive read-write open through FileInUse.
Imports System.ServiceModel
Imports System.IO
Imports CrystalDecisions.CrystalReports.Engine
Imports PelnoVik
Imports Microsoft.Practices.EnterpriseLibrary.ExceptionHandling

''' <summary>
'''  File Operation
''' </summary>
''' <remarks></remarks>
Module ModGeneral

    'Check Access and Resolve Problem 
    'R = Read Only    CHK Exist
    'W = Write        CHK Exist, Open
    Friend Function CheckFileAccess(ByVal sFile As String, ByVal v_sMode As String, ByRef r_sErrMsg As String) As Boolean
        Try


            ' The mode letter is compared case-insensitively; any mode other than R or W falls
            ' through and returns False without setting r_sErrMsg.
            If IsServerReady(sFile) Then
                If v_sMode.ToUpper = "R" Then

                    If System.IO.File.Exists(sFile) Then
                        Return True
                    Else
                        r_sErrMsg = "The file does not exist in the prescribed directory." & ControlChars.NewLine & ControlChars.NewLine & sFile
                        Return False
                    End If

                ElseIf v_sMode.ToUpper = "W" Then
                    If Not System.IO.File.Exists(sFile) Then
                        r_sErrMsg = "The file does not exist in the prescribed directory." & ControlChars.NewLine & ControlChars.NewLine & sFile
                        Return False
                    End If
                    If FileInUse(sFile, r_sErrMsg) Then
                        Return False
                    Else
                        Return True
                    End If
                End If

            Else
                ' Takes the server name from a UNC path, i.e. the text between the leading two
                ' characters and the next backslash; "\\srv01\share\a.xlsx" gives "srv01".
                r_sErrMsg = "Server: " & sFile.Trim.Substring(2, sFile.Trim.IndexOf("\", 2) - 2) & " does not exist or access denied." & ControlChars.NewLine & "Please check with your IT department." & ControlChars.NewLine & ControlChars.NewLine & sFile
                Return False
            End If
        Catch ex As Exception
            If ExceptionPolicy.HandleException(ex, "PresentationPolicy") Then Throw

        End Try

    End Function

    ''' <summary>
    ''' Sets the result to True without examining the name passed in.
    ''' </summary>
    Friend Function IsServerReady(ByVal v_ServerName As String) As Boolean

        Try
            IsServerReady = True
        Catch ex As Exception
            IsServerReady = False
        End Try

    End Function

    Private Function FileInUse(ByVal sFile As String, ByRef r_sErrMsg As String) As Boolean

        Try
            ' 1. Can Open File ?
            ' 2. Can Write File ?
            Dim F As Short

            F = FreeFile()

            ' Opens the file with an exclusive read-write lock and closes it again; any failure,
            ' including a missing file or denied permission, is reported as the file being open
            ' elsewhere.
            FileOpen(F, sFile, OpenMode.Binary, OpenAccess.ReadWrite, OpenShare.LockReadWrite)
            FileClose(F)

            Return False

        Catch ex As Exception
            ' 1. File In Use ?
            r_sErrMsg = "The action can't be completed because the file is open in another program." & ControlChars.NewLine & "Please close the file and try again." & ControlChars.NewLine & ControlChars.NewLine & sFile

            Return True
        End Try

    End Function

End Module
