' Validates candidate passwords against company password settings, generates random passwords that
' meet the same minimums, and provides assorted client helpers. These helpers cover role checks,
' timeout logout, zipping, breach e-mail notification, lot rounding, chart and byte-array images,
' and report file download. Most helpers read settings or data through FendarenServices and pass
' failures to ExceptionPolicy with the "PresentationPolicy" policy. A rethrow happens only when
' that policy asks for it. SendBreachRequestNotification builds its message and passes it to
' SendMail, which picks the service route or SMTP from a company setting. GeneratePassword draws
' all randomness from one RNGCryptoServiceProvider through GetRandomIndex and AppendRandomChars.
Imports System.Collections.Generic
Imports System.Data
Imports System.Drawing
Imports System.Drawing.Imaging
Imports System.ServiceModel
Imports System.Runtime.CompilerServices
Imports System.Runtime.InteropServices
Imports System.Transactions
Imports System.Text
Imports PelnoVik
Imports FendarenCommonLib
Imports CrystalDecisions.CrystalReports.Engine
Imports System.IO
Imports System.Text.RegularExpressions
Imports DevExpress.XtraCharts
Imports System.Net.Mail
Imports System.Net
Imports System.ServiceModel.Description
Imports System.Net.Security
Imports System.Security.Cryptography.X509Certificates
Imports System.ServiceModel.Channels
Imports Microsoft.Practices.EnterpriseLibrary.ExceptionHandling


Partial Module ModClientUtility

    Public Function ValidatePassword(Userid As String, pwd As String) As String

        'Returns value :- "Success" - Successful; "Invalid" - Invalid; Others - reason for fail

        Dim iUserPasswordMinLength As Integer = FendarenServices.UtilityService.GetCompanySetting("PasswordMinLength")
        ' All thresholds are read fresh from company settings on every call, so a settings change
        ' applies to the next validation without restarting the client.
        Dim iUserPasswordMinNumeric As Integer = FendarenServices.UtilityService.GetCompanySetting("PasswordMinNumeric")
        Dim iUserPasswordMinLowercase As Integer = FendarenServices.UtilityService.GetCompanySetting("PasswordMinLowercase")
        Dim iUserPasswordMinUppercase As Integer = FendarenServices.UtilityService.GetCompanySetting("PasswordMinUppercase")
        Dim iUserPasswordMinSpecial As Integer = FendarenServices.UtilityService.GetCompanySetting("PasswordMinSpecial")
        Dim bIsRepeatCharacter As Boolean = FendarenServices.UtilityService.GetCompanySetting("PasswordRepeatCharacter")
        Dim bIsPreviousPassword As Boolean = FendarenServices.UtilityService.GetCompanySetting("PasswordBarPrevious")

        'pwd must have No. of numeric, no. of lowcase alpha, no of upcase alpha and special character set minimum
        'pwd must have certain length
        'pwd cannot same as userid

        Dim regexUpcase As Regex = New Regex("[A-Z]")
        Dim regexLowecase As Regex = New Regex("[a-z]")
        Dim regexNumeric As Regex = New Regex("[0-9]")
        ' Anything that is not an ASCII letter or digit counts as special, so spaces and accented
        ' letters also satisfy the special-character minimum.
        Dim regexSpecial As Regex = New Regex("[^a-zA-Z0-9]")

        ' Checks run in a fixed order and only the first failure is reported, so a password that
        ' is both too short and missing digits is reported only as too short.
        If pwd = Userid Then

            Return "Password cannot same as User ID."

        ElseIf Len(pwd) < iUserPasswordMinLength Then

            Return "Password must have " & iUserPasswordMinLength & " or more character(s)."

        ElseIf regexUpcase.Matches(pwd).Count < iUserPasswordMinUppercase Then

            Return "Password must contain at least " & iUserPasswordMinUppercase & " Uppercase character(s)."

        ElseIf regexLowecase.Matches(pwd).Count < iUserPasswordMinLowercase Then

            Return "Password must contain at least " & iUserPasswordMinLowercase & " Lowercase character(s)."

        ElseIf regexNumeric.Matches(pwd).Count < iUserPasswordMinNumeric Then

            Return "Password must contain at least " & iUserPasswordMinNumeric & " Number(s)."

        ElseIf regexSpecial.Matches(pwd).Count < iUserPasswordMinSpecial Then

            Return "Password must contain at least " & iUserPasswordMinSpecial & " Special character(s)."

        ElseIf Not bIsRepeatCharacter Then
            ' This branch is reached only when every earlier check passed; when repeats are
            ' allowed, nothing is checked here and control falls through to the restricted-list
            ' check.
            If Not ValidatePasswordRepeatedChar(pwd) Then
                Return "Password cannot contain repeated character."
            End If
        End If

        'Validate the restricted password by system.
        Dim table_Restricted_Pwd As RS_Setting.dsClSecurity._UserRestrictedPasswordDataTable
        table_Restricted_Pwd = New RS_Setting.dsClSecurity._UserRestrictedPasswordDataTable
        table_Restricted_Pwd = FendarenServices.SettingService.Get_UserRestrictedPassword

        ' Comparison is exact and case-sensitive, so a restricted entry "Password1" does not block
        ' "password1".
        For Each oRowPwdRestrict As RS_Setting.dsClSecurity._UserRestrictedPasswordRow In table_Restricted_Pwd

            If oRowPwdRestrict.qRestrictedPassword = pwd Then
                Return "Password are restricted by the system."
            End If

        Next oRowPwdRestrict

        'If pwd cannot using the previous password
        If bIsPreviousPassword Then

            Dim tblPreviousPwd As RS_Setting.dsClSecurity._UserPasswordHstDataTable
            tblPreviousPwd = New RS_Setting.dsClSecurity._UserPasswordHstDataTable
            tblPreviousPwd = FendarenServices.SettingService.Get_UserPasswordHstByUserID(Userid)

            ' History rows hold encrypted values, so the candidate is encrypted with the user ID
            ' as the second argument and compared to each stored value instead of decrypting
            ' history.
            For Each oRowPastPassword As RS_Setting.dsClSecurity._UserPasswordHstRow In tblPreviousPwd

                If oRowPastPassword.Password = FendarenServices.SettingService.EncryptString(pwd, Userid) Then
                    Return "Password are used before and restricted by system."
                End If
            Next oRowPastPassword

        End If

        ' Callers must compare against the literal "Success"; every other return is a message
        ' meant for display.
        Return "Success"
    End Function

    ''' <summary>
    ''' Produces a password that meets each configured class minimum, and pads it up to the minimum
    ''' length. When the class minimums sum to more than PasswordMinLength, the padding loop does
    ''' not run, and the length equals that sum. Example: minimum length 8 with one of each class
    ''' gives 4 class characters, 4 padding characters and then a shuffle.
    ''' </summary>
    Public Function GeneratePassword() As String

        ' The pool holds character codes rather than characters; it ends up with 62 entries (10
        ' digits, 26 lowercase, 26 uppercase) and never contains special characters.
        Dim alphas As New List(Of Integer)
        '=================================================================
        '                       numeric characters / numbers
        '=================================================================
        '                           0-9
        '                      value = 48 - 57
        '=================================================================
        For i As Integer = 48 To 57
            alphas.Add(i)
        Next

        '=================================================================
        '                     lowercase alpha characters
        '=================================================================
        '                           a-z
        '                     value = 97 - 122
        '=================================================================
        For i As Integer = 97 To 122
            alphas.Add(i)
        Next

        '================================================================
        '                      uppercase alpha characters
        '================================================================
        '                           A-Z
        '                      value = 65 - 90
        '================================================================
        For i As Integer = 65 To 90
            alphas.Add(i)
        Next

        Dim r As New System.Security.Cryptography.RNGCryptoServiceProvider
        Dim sb As New StringBuilder

        Dim idx As Integer
        Dim buf(3) As Byte

        ' Each character class first receives its configured minimum count. The digit and letter
        ' pools then fill the rest up to PasswordMinLength, and the characters are shuffled.
        AppendRandomChars(sb, r, "0123456789", FendarenServices.UtilityService.GetCompanySetting("PasswordMinNumeric"))
        ' The special pool "!@#$%^&*" contains only characters that ValidatePassword counts as
        ' special, so generated passwords pass its special-character check.
        AppendRandomChars(sb, r, "abcdefghijklmnopqrstuvwxyz", FendarenServices.UtilityService.GetCompanySetting("PasswordMinLowercase"))
        AppendRandomChars(sb, r, "ABCDEFGHIJKLMNOPQRSTUVWXYZ", FendarenServices.UtilityService.GetCompanySetting("PasswordMinUppercase"))
        AppendRandomChars(sb, r, "!@#$%^&*", FendarenServices.UtilityService.GetCompanySetting("PasswordMinSpecial"))
        ' The loop starts at the current length plus one, so it only adds characters when the
        ' class minimums fall short of the minimum length.
        For i As Integer = sb.Length + 1 To FendarenServices.UtilityService.GetCompanySetting("PasswordMinLength")
            r.GetBytes(buf)
            ' Four random bytes form an unsigned 32-bit value, and the remainder by 62 selects a
            ' pool entry; for example, a value of 130 selects index 6, the code 54, which is "6".
            idx = CInt(BitConverter.ToUInt32(buf, 0) Mod CUInt(alphas.Count))
            sb.Append(Chr(alphas.Item(idx)))
        Next

        Dim chars() As Char = sb.ToString.ToCharArray
        ' Shuffles in place from the last position down, swapping each position with a random
        ' index in 0..i. This keeps the class characters, which were appended in blocks, from
        ' always leading the password.
        For i As Integer = chars.Length - 1 To 1 Step -1
            Dim j As Integer = GetRandomIndex(r, i + 1)
            Dim c As Char = chars(i)
            chars(i) = chars(j)
            chars(j) = c
        Next

        Return New String(chars)

    End Function

    ''' <summary>
    ''' Returns a value in 0..iCount-1 from four fresh random bytes; iCount must be at least 1,
    ''' because a zero modulus throws.
    ''' </summary>
    Private Function GetRandomIndex(ByVal r As System.Security.Cryptography.RNGCryptoServiceProvider, ByVal iCount As Integer) As Integer
        Dim buf(3) As Byte
        r.GetBytes(buf)
        Return CInt(BitConverter.ToUInt32(buf, 0) Mod CUInt(iCount))
    End Function

    ''' <summary>
    ''' Appends iCount characters from sPool; zero or negative counts append nothing, because the
    ''' For loop body never runs.
    ''' </summary>
    Private Sub AppendRandomChars(ByVal sb As StringBuilder, ByVal r As System.Security.Cryptography.RNGCryptoServiceProvider, ByVal sPool As String, ByVal iCount As Integer)
        For i As Integer = 1 To iCount
            sb.Append(sPool(GetRandomIndex(r, sPool.Length)))
        Next
    End Sub

    ''' <summary>
    ''' Returns True only when every character is distinct anywhere in the string, not just between
    ''' neighbours; "abca" has 3 distinct characters out of 4 and fails. An empty string passes.
    ''' </summary>
    Private Function ValidatePasswordRepeatedChar(ByVal v_sPassword As String) As Boolean
        Dim iUniqueCharLength As Integer
        iUniqueCharLength = v_sPassword.Distinct.Count

        If iUniqueCharLength = v_sPassword.Length Then
            ValidatePasswordRepeatedChar = True
        Else
            ValidatePasswordRepeatedChar = False
        End If

    End Function

    ''' <summary>
    ''' Returns True when the current user has the role ID exactly (case-sensitive). If an exception
    ''' is handled without a rethrow, the function ends without a Return and so yields False.
    ''' </summary>
    Public Function CheckUserRole(ByVal v_sRole As String) As Boolean
        Try
            Dim tblUser_UserRole As RS_Setting.dsClSecurity._User_UserRoleDataTable
            tblUser_UserRole = FendarenServices.SettingService.Get_User_UserRoleByUserID(SecurityManager.CurrentUser.U_ID)

            For i As Integer = 0 To tblUser_UserRole.Rows.Count - 1
                If tblUser_UserRole.Item(i).qRoleID = v_sRole Then
                    Return True
                End If
            Next i

            Return False


        Catch ex As Exception
            If ExceptionPolicy.HandleException(ex, "PresentationPolicy") Then Throw

        End Try
    End Function

    ''' <summary>
    ''' Maps the two known column names to localized labels from MYLanguage; any other name is
    ''' returned unchanged, so unknown columns still get a header.
    ''' </summary>
    Public Function ConvertReportColumnHeader(ByVal v_sColumn As String) As String
        Dim sReturn As String

        Select Case v_sColumn
            Case "qFundCode"
                sReturn = MYLanguage.Rpt_qFundCode
            Case "qStockCode"
                sReturn = MYLanguage.Rpt_qStockCode
            Case Else
                sReturn = v_sColumn
        End Select

        ConvertReportColumnHeader = sReturn
    End Function

    ''' <summary>
    ''' Tells the user of the timeout, writes a logout audit row, removes the user's temporary
    ''' working-transaction rows so they stop holding records, and then exits. The Catch also calls
    ''' Application.Exit, so the client closes even if logging or cleanup fails partway.
    ''' </summary>
    Friend Sub TimeOutAutoLogout()
        Try
            MessageBox.Show("Time out. Please login again.", "Time Out", MessageBoxButtons.OK)

            Dim ipEntry As System.Net.IPHostEntry
            ipEntry = System.Net.Dns.GetHostEntry(System.Net.Dns.GetHostName)

            Dim tblUserAuthenticationLog As New RS_Setting.dsClSecurity._UserAuthenticationLogDataTable
            Dim rowUserAuthenticationLog As RS_Setting.dsClSecurity._UserAuthenticationLogRow

            rowUserAuthenticationLog = tblUserAuthenticationLog.New_UserAuthenticationLogRow
            rowUserAuthenticationLog.qAutEvent_ID = FendarenServices.UtilityService.GetFendarenRunNo("AUT")
            rowUserAuthenticationLog.Event_Time = FendarenServices.UtilityService.g_dtSysNow
            rowUserAuthenticationLog.U_ID = SecurityManager.CurrentUser.U_ID
            ' Takes the first address the host resolves to, which may be IPv4 or IPv6 depending on
            ' resolution order.
            rowUserAuthenticationLog.IP_Address = ipEntry.AddressList.GetValue(0).ToString
            rowUserAuthenticationLog.Machine_Name = Environment.MachineName
            rowUserAuthenticationLog.Event_Type = "Logout"
            rowUserAuthenticationLog.Event_Details = "Logout successfully at " & ipEntry.AddressList.GetValue(0).ToString & " (" & Environment.MachineName & ")"
            tblUserAuthenticationLog.Rows.Add(rowUserAuthenticationLog)

            FendarenServices.SettingService.Update_UserAuthenticationLog(tblUserAuthenticationLog)

            'Delay User From Locking Records
            Dim tblFoTempWorkingTrn As RS_LimitEngine.DsProRskMo.FoTempWorkingTrnDataTable = FendarenServices.LimitEngineService.GetFoTempWorkingTrnByUser(SecurityManager.CurrentUser.U_ID)
            ' Delete marks each fetched row for deletion so that UpdateFoTempWorkingTrn sends the
            ' removals to the service in one call.
            For i As Integer = 0 To tblFoTempWorkingTrn.Rows.Count - 1
                tblFoTempWorkingTrn(i).Delete()
            Next
            FendarenServices.LimitEngineService.UpdateFoTempWorkingTrn(tblFoTempWorkingTrn)

            Application.Exit()
        Catch ex As Exception
            Application.Exit()
        End Try
    End Sub

    ''' <summary>
    ''' Returns True only if the archive was written; an empty secretKey leaves the archive
    ''' unprotected, and any exception from adding or saving returns False.
    ''' </summary>
    Friend Function ZipAndEncrypt(sourceFileDestination As String, outputFileDestination As String, Optional secretKey As String = "") As Boolean

        Try
            Using zip = New Ionic.Zip.ZipFile()
                If secretKey <> "" Then
                    zip.Password = secretKey
                End If

                ' An empty directory-in-archive argument places the file at the root of the
                ' archive under its own file name.
                zip.AddFile(sourceFileDestination, "")
                zip.Save(outputFileDestination)
            End Using
        Catch ex As Exception
            Return False
        End Try

        Return True
    End Function


    ''' <summary>
    ''' Sends only when the BreachRequestEmailNotification setting is on. It builds an HTML body
    ''' with fund and security names looked up by code, and sends it to every address on the alert
    ''' list of type "BR".
    ''' </summary>
    Public Sub SendBreachRequestNotification(ByVal v_sBreachID As String, ByVal v_sProductType As String, ByVal v_sFundCode As String, ByVal v_sSecurityCode As String)
        Try
            Dim bOrderBreachRequestNotification As Boolean = FendarenServices.UtilityService.GetCompanySetting("BreachRequestEmailNotification")
            If bOrderBreachRequestNotification Then
                Dim sEmailSubject As String = "OnePortfolio - New Breach Request"
                Dim sEmailBody As String = "This is an automated email to notify you that the New Breach Request has been raised.<BR /><BR />"
                sEmailBody = sEmailBody & "Breach ID: " & v_sBreachID & "<BR />"
                sEmailBody = sEmailBody & "Product Type: " & v_sProductType & "<BR />"
                sEmailBody = sEmailBody & "Fund Code: " & v_sFundCode & " - " & FendarenServices.UtilityService.GetDesc("FundName", "aaDORDAVIOFundCalsavo", "qFundCode", v_sFundCode, "") & "<BR />"
                sEmailBody = sEmailBody & "Security Code: " & v_sSecurityCode & " - " & FendarenServices.UtilityService.GetDesc("StockName", "aaDORDAVIOSecurityCalsavo", "qStockCode", v_sSecurityCode, "") & "<BR />"
                sEmailBody = sEmailBody & "Request By: " & SecurityManager.CurrentUser.U_ID & "<BR />"
                ' Uses the local clock formatted by the current culture, not the server time used
                ' elsewhere in this module.
                sEmailBody = sEmailBody & "Request Time: " & Date.Now & "<BR /><BR />"
                sEmailBody = sEmailBody & "You are receiving this message because you are set to receive these notifications or someone else thought you should know about this particular notification."


                Dim tblEmailReceipient As New RS_CALSAVOCompliance.dsCALSAVOCompliance._Limit_EmailAlertListCalsavoDataTable
                tblEmailReceipient = FendarenServices.CALSAVOComplianceService.Get_Limit_EmailAlertListCalsavoByAlertType("BR")
                Dim EmailCollection As New MailAddressCollection
                For i As Integer = 0 To tblEmailReceipient.Rows.Count - 1
                    ' Add parses each entry as a mail address, so a malformed address in the alert
                    ' list throws and goes to the exception policy before any mail is sent.
                    EmailCollection.Add(tblEmailReceipient.Item(i).Email)
                Next
                ' Joins the addresses into one comma-separated string, which is the form SendMail
                ' and both of its delivery routes receive. An empty list yields an empty string.
                SendMail(String.Join(",", EmailCollection), sEmailSubject, sEmailBody)
            End If
        Catch ex As Exception
            If ExceptionPolicy.HandleException(ex, "PresentationPolicy") Then Throw
        End Try
    End Sub


    ''' <summary>
    ''' Routes by subject text on the service path, checking the first marker before "UPLOAD
    ''' REMINDER". The service calls are started asynchronously, so True means the send was started,
    ''' not delivered. The SMTP path returns whatever SendSmtpMail reports. Because the result is
    ''' set to False first, an exception handled without a rethrow returns False.
    ''' </summary>
    Public Function SendMail(ByVal v_sEmailAddresses As String, ByVal v_sSubject As String, ByVal v_sBody As String) As Boolean
        Try
            SendMail = False
            If FendarenServices.UtilityService.GetCompanySetting("EmailService") = "OnePortfolio" Then
                If v_sSubject.Contains("CTM") Then
                    FendarenServices.CTM_WCFService.SendMail_TradeMatchingAsync(v_sEmailAddresses, FendarenServices.UtilityService.GetCompanySetting("CTM_MY_BIC"), v_sSubject, v_sBody)
                ElseIf v_sSubject.Contains("UPLOAD REMINDER") Then
                    FendarenServices.CTM_WCFService.SendMail_TradeMatching_ReminderAsync(v_sEmailAddresses, FendarenServices.UtilityService.GetCompanySetting("CTM_MY_BIC"), v_sSubject, v_sBody)

                Else
                    FendarenServices.CTM_WCFService.SendMailAsync(v_sEmailAddresses, v_sSubject, v_sBody)
                End If
                SendMail = True
            Else
                SendMail = ClsSmtpMail.SendSmtpMail(v_sEmailAddresses, v_sSubject, v_sBody)
            End If
        Catch ex As Exception
            If ExceptionPolicy.HandleException(ex, "PresentationPolicy") Then Throw
        End Try
    End Function

    ''' <summary>
    ''' Rounds a quantity down to a whole number of lots and returns it as a positive value. Odd-lot
    ''' orders and securities or exchanges missing from the lookups return the input unchanged. A
    ''' positive per-security LotRoundingOverwrite takes precedence over the exchange LotRounding.
    ''' Example: 1,250 with a lot of 100 gives Truncate(12.5) = 12, so 1,200; -1,250 gives -1,200
    ''' and then 1,200 after Abs.
    ''' </summary>
    Public Function OrderLotRounding(ByVal v_sStockCode As String, ByVal v_dValue As Double, ByVal v_OddLot As Boolean) As Double
        Try
            Dim dReturnLotRoundingOverwrite As Decimal
            Dim dReturnLotRounding As Decimal
            Dim _sExchangeCode As String = ""

            If v_OddLot = True Then
                OrderLotRounding = v_dValue
                Exit Function
            End If

            Dim tblEqtSecurity As New RS_CALSAVOEquity.dsCALSAVOEquity.aaEqtSecurityPdfDataTable
            tblEqtSecurity = FendarenServices.CALSAVOEquityService.GetEqtSecurityByStockCode(v_sStockCode)

            If tblEqtSecurity.Rows.Count > 0 Then
                _sExchangeCode = tblEqtSecurity.Item(0).Exchange
                dReturnLotRoundingOverwrite = tblEqtSecurity.Item(0).LotRoundingOverwrite
            Else
                OrderLotRounding = v_dValue
                Exit Function
            End If


            If dReturnLotRoundingOverwrite > 0 Then
                dReturnLotRounding = dReturnLotRoundingOverwrite
            Else
                Dim tblExchange As New RS_CALSAVOCommon.dsCALSAVOCommon.aaDORDAVIOExchangeCalsavoDataTable
                tblExchange = FendarenServices.CALSAVOCommonService.GetaaDORDAVIOExchangeCalsavoByExchangeCode(_sExchangeCode)

                If tblExchange.Rows.Count > 0 Then
                    dReturnLotRounding = tblExchange.Item(0).LotRounding
                Else
                    OrderLotRounding = v_dValue
                    Exit Function
                End If
            End If

            OrderLotRounding = Math.Abs(Math.Truncate((v_dValue / dReturnLotRounding)) * dReturnLotRounding)


        Catch ex As Exception
            If ExceptionPolicy.HandleException(ex, "PresentationPolicy") Then Throw
        End Try


    End Function

    ''' <summary>
    ''' Exports the chart into memory and copies it into a new Bitmap before the stream is disposed.
    ''' The returned image then no longer depends on the stream, which Image.FromStream otherwise
    ''' needs to keep open.
    ''' </summary>
    Public Function GetChartImage(ByVal Chart As DevExpress.XtraCharts.ChartControl, ByVal Format As ImageFormat) As Image
        Dim ImageData As Image = Nothing
        Dim ms As New MemoryStream
        Try
            ' Save a chart in an image of the specified format to a MemoryStream.
            Chart.ExportToImage(ms, Format)
            Using tmpImage As Image = Image.FromStream(ms)
                ImageData = New Bitmap(tmpImage)
            End Using
        Finally
            ms.Dispose()
        End Try
        Return ImageData
    End Function

    ''' <summary>
    ''' The MemoryStream is left undisposed because an image from Image.FromStream reads from its
    ''' stream for as long as the image is used.
    ''' </summary>
    Public Function ByteArrayToImage(byteArrayIn() As Byte) As Image
        Try
            Dim ms As New MemoryStream(byteArrayIn)
            ByteArrayToImage = Image.FromStream(ms)
        Catch ex As Exception
            If ExceptionPolicy.HandleException(ex, "PresentationPolicy") Then Throw
        End Try
    End Function

    ''' <summary>
    ''' Downloads a named file from the server "ExcelReport" area into the local report directory,
    ''' replacing any local copy with the same name.
    ''' </summary>
    Public Sub DownloadExcelFileFromServerFolder(ByVal v_sFile As String)
        Try
            Dim sPath As String
            sPath = getLocalReportDirectory()

            Using IoStream As Stream = FendarenServices.UtilityService.DownloadFile("ExcelReport", v_sFile)

            If File.Exists(Path.Combine(sPath, v_sFile)) Then
                ' Setting the attributes to Normal clears read-only, which would otherwise make
                ' File.Delete fail. The delete is needed because FileMode.CreateNew below throws
                ' if the file already exists.
                File.SetAttributes(Path.Combine(sPath, v_sFile), FileAttributes.Normal)
                File.Delete(Path.Combine(sPath, v_sFile))
            End If

            Dim fileBytes(2047) As Byte
            Using fileStream As New FileStream(Path.Combine(sPath, v_sFile), FileMode.CreateNew, FileAccess.ReadWrite)
                While True
                    ' Copies in 2,048-byte chunks until Read returns 0, which marks the end of the
                    ' downloaded stream; only the bytes actually read are written.
                    Dim numBytesRead As Integer = IoStream.Read(fileBytes, 0, 2048)
                    If numBytesRead = 0 Then
                        Exit While
                    Else
                        fileStream.Write(fileBytes, 0, numBytesRead)
                    End If
                End While
                fileStream.Close()
            End Using
            End Using
        Catch ex As Exception
            If ExceptionPolicy.HandleException(ex, "PresentationPolicy") Then Throw
        End Try
    End Sub

End Module
