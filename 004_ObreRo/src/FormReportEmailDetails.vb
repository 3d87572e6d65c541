' Lets the user choose funds, edit an email built from a stored template, and then either hand one
' email row per chosen fund to a remote mail service or export one PDF per fund from the Crystal
' report into a zip file. The constructor passes the parameter editors to Init, which copies each
' editor's name and value into reportParams, finds the date and fund parameters, fills the checked
' list and fills in the subject, body and footer. The send, download and exclude-empty paths all
' reuse reportParams and overwrite only the entry keyed by fundCodeParamName for each fund.
' Because of this, Init must finish before any handler runs. The exclude-empty filter runs the
' report for each listed fund and keeps only the funds that return rows.
Imports System.Data.SqlClient
Imports System.IO
Imports System.IO.Compression
Imports CrystalDecisions.CrystalReports.Engine
Imports CrystalDecisions.Shared
Imports DevExpress.XtraEditors

Partial Public Class FormReportEmailDetails
    ''' <summary>
    ''' Set from the last editor whose name contains "fund" and that was not already taken as a date
    ''' editor. In single-fund mode it is replaced by the qFundCode that GetFundByCode returns.
    ''' </summary>
    Private v_fundCode As String
    Private v_product As String
    Private v_Manager As String
    Private v_COID As String
    Private v_UserID As String
    Private v_Consolidate As String
    Private spath As String
    ''' <summary>
    ''' Editor array kept for SetValueForParameter. Each element is late-bound and must expose name
    ''' and editvalue.
    ''' </summary>
    Private v_arrObj As Object()
    Private v_gReportName As String
    ''' <summary>
    ''' Keyed by editor name, so two editors with the same name make Dictionary.Add throw in Init.
    ''' Its insertion order sets the order of the Param and Value strings that BtnSend builds.
    ''' </summary>
    Private reportParams As Dictionary(Of String, String)
    ''' <summary>
    ''' Key of the fund entry in reportParams. Init and every handler read it, so one editor name
    ''' must contain "fund".
    ''' </summary>
    Private fundCodeParamName As String
    Private ProductParamName As String
    Private ManagerParamName As String
    Private COIDParamName As String
    Private UserParamName As String
    Private ConsolidateParamName As String
    Private isParamAccountCode As Boolean

    Private emailAttachmentPassworPrefix As String
    ''' <summary>
    ''' Template body after placeholder replacement but with any "&lt;br /&gt;" markup kept. The
    ''' preview button shows this text, not what the user typed into MmEditBody.
    ''' </summary>
    Private sBody As String
    ''' <summary>
    ''' Only its FilePath is read. The download and filter paths each load a fresh ReportDocument
    ''' from that path.
    ''' </summary>
    Private _reportDocument As ReportDocument
    Sub New(ByVal arrObj As Object(), ByVal v_sReportName As String, ByVal reportDocument As ReportDocument)
        ' This call is required by the designer.   
        ' Add any initialization after the InitializeComponent() call.
        InitializeComponent()
        ' Init does not touch _reportDocument, so running it before the assignment below is
        ' harmless.
        Init(arrObj, v_sReportName)
        _reportDocument = reportDocument
    End Sub

    ''' <summary>
    ''' Runs the steps in this order: read the parameters, load the fund list, read the email
    ''' settings, set the check states, read the company data, then fill the subject, body and
    ''' footer. There is no Try here, so an empty lookup result, such as no _EmailSetting row,
    ''' raises an exception out of the constructor.
    ''' </summary>
    Private Sub Init(ByVal arrObj() As Object, ByVal v_sReportName As String)
        Dim v_sCurrentPath As String = ""
        Dim v_EmailSettingID As String
        Dim v_EmailSetting As PelnoVik.RS_RadarReport.dsCALSAVOGeneral._EmailSettingRow
        Dim v_sCompanyName As String
        Dim dt As PelnoVik.RS_UtilityService.dsCALSAVOGeneral.GeneralLookUpDataTable
        Dim CompanyName As String
        Dim v_Today As Date
        Dim v_NextMonthDate As Date
        Me.reportParams = New Dictionary(Of String, String)

        ' UBound of an empty array is -1, so the loop is skipped and fundCodeParamName stays
        ' Nothing.
        For index As Integer = 0 To UBound(arrObj)
            reportParams.Add(arrObj(index).name.ToString(), arrObj(index).editvalue.ToString())
            ' A name containing "date" or "end" but not "consolidate" marks the date editor, and
            ' the last such editor wins. Because of the ElseIf, a name such as "FundDate" is taken
            ' as the date and never as the fund.
            If (arrObj(index).name.ToString().ToLower.Contains("date") Or arrObj(index).name.ToString().ToLower.Contains("end")) And Not arrObj(index).name.ToString().ToLower.Contains("consolidate") Then
                v_sCurrentPath = CStr(arrObj(index).editvalue)
            ElseIf arrObj(index).name.ToString.ToLower.Contains("fund") Then
                fundCodeParamName = arrObj(index).name.ToString
                v_fundCode = arrObj(index).editvalue
            End If
        Next

        Dim resultStatusDT As New PelnoVik.RS_UtilityService.dsCALSAVOGeneral.GeneralLookUpDataTable
        Dim fundStatusDt As DataTable
        ' Apostrophes are doubled so the code stays a single SQL string literal. More than one row
        ' switches the form to multi-client mode with the select-all and exclude-empty checkboxes
        ' shown.
        fundStatusDt = PelnoVik.FendarenServices.UtilityService.GetLookUpData("qFundCode|FundName|Email|DisplayName = qFundCode + '(' + Email + ')'",
                                                                                  "dbo.fn_FundList('" & MdlGlobalVariable.g_CurrentCompanyID & "','" & Replace(v_fundCode, "'", "''") & "')", "", " ShadowFlag=0 and UPMultiClassType<>5", vbNullString, vbNullString)
        If fundStatusDt.Rows.Count > 1 Then
            Me.chkExcludeEmptyClient.Visible = True
            Me.chkSelectAll.Visible = True
            Me.chkSelectAll.Checked = False
            ' The all-clients source also drops funds with an empty email, so the list can hold
            ' fewer items than fundStatusDt has rows.
            Me.cblClients.DataSource = GetDataSourceForAllClients(v_fundCode)
        Else
            Me.chkExcludeEmptyClient.Visible = False
            Me.chkSelectAll.Visible = False
            ' Whenever fundCodeParamName was set by the "fund" match this test is true. The typed
            ' code is then swapped for the stored qFundCode from row 0, which must exist.
            If fundCodeParamName.ToLower.Contains("fund") Then
                Dim v_dt As New PelnoVik.RS_CALSAVOTran.dsCALSAVOTran.aaDORDAVIOFundCalsavoDataTable
                v_dt = PelnoVik.FendarenServices.CALSAVOTranService.GetFundByCode(v_fundCode)
                v_fundCode = v_dt(0).Item("qFundCode").ToString()
            End If
            Me.cblClients.DataSource = GetDataSourceForOneClients(v_fundCode)
            Me.cblClients.Enabled = True
        End If
        ' DisplayName is computed in the lookup query as qFundCode(Email).
        Me.cblClients.ValueMember = "qFundCode"
        Me.cblClients.DisplayMember = "DisplayName"

        'Get Email Settings from Email setting tab in Maintenance
        v_EmailSettingID = PelnoVik.FendarenServices.UtilityService.GetLookUpData("TOP 1 qEmailSettingID", "_EmailSetting", "", "", vbNullString,
                                                                                  vbNullString).Rows(0).Item(0).ToString()
        ' Takes the first row of the setting returned for the ID read just above.
        v_EmailSetting = PelnoVik.FendarenServices.CALSAVOGeneralService.GetEmailSettingbyID(v_EmailSettingID)(0)

        Me.ToolTipController1.AllowHtmlText = True
        Me.ToolTipController1.AllowHtmlText = True
        Me.cblClients.ToolTipController = Me.ToolTipController1

        ' Multi-client mode starts with nothing checked. Single mode checks every item, which is
        ' normally its one fund.
        If fundStatusDt.Rows.Count > 1 Then
            For i As Integer = 0 To Me.cblClients.ItemCount - 1
                Me.cblClients.SetItemChecked(i, False)
            Next
        Else
            For i As Integer = 0 To Me.cblClients.ItemCount - 1
                Me.cblClients.SetItemChecked(i, True)
            Next
        End If

        'Get Company name from the Company table in Admin
        v_sCompanyName = PelnoVik.FendarenServices.UtilityService.GetDesc("CompanyName", "aaDORDAVIOCompanyCalsavo", "qCompanyID", g_CurrentCompanyID, "")
        ' Unfiltered lookup. Only its first row feeds the {CompanyDetails} footer text.
        dt = PelnoVik.FendarenServices.UtilityService.GetLookUpData("CompanyName|Address|Tel|Fax", "aaDORDAVIOCompanyCalsavo", "", "", vbNullString, vbNullString)
        CompanyName = dt.Rows(0)("CompanyName") & vbCrLf & dt.Rows(0)("Address") & vbCrLf & "Tel : " & dt.Rows(0)("Tel") & " | Fax : " & dt.Rows(0)("Fax")

        v_Today = DateTime.Now

        ' On failure TryParse leaves v_Today at its default value, so it is set back to Now. The
        ' {Date} placeholder still uses the raw editor text in v_sCurrentPath.
        If Not Date.TryParse(v_sCurrentPath, v_Today) Then
            v_Today = DateTime.Now
        End If
        Dim v_Subject As String = ""
        sBody = ""
        Dim v_Footer As String = ""

        ' Day 0 of the month after next rolls back to the last day of next month. For November of
        ' year Y, DateSerial(Y, 13, 0) gives 31 December of Y. For December, DateSerial(Y, 14, 0)
        ' gives the end of January, so {NextMYear} becomes Y+1.
        v_NextMonthDate = DateSerial(Year(v_Today), Month(v_Today) + 2, 0)

        v_Subject = Replace(v_EmailSetting.EmailSubject, "{ReportName}", v_sReportName)
        ' Replace is literal and case-sensitive. "{Date}" cannot match inside "{DateMonth}"
        ' because of the closing brace, so the order of the calls does not matter. The subject
        ' gets no {NextM} or {CompanyID} replacement.
        v_Subject = Replace(v_Subject, "{Date}", v_sCurrentPath).Replace("{DateMonth}", v_Today.ToString("MMMM")).Replace("{DateYear}", v_Today.ToString("yyyy"))
        ' EmailLine5 is part of the body and is also the source of the footer below.
        sBody = v_EmailSetting.EmailLine1 + vbCrLf + v_EmailSetting.EmailLine2 + vbCrLf +
                v_EmailSetting.EmailLine3 + vbCrLf + v_EmailSetting.EmailLine4 + vbCrLf + v_EmailSetting.EmailLine5
        ' {CompanyDetails} is not replaced here, only in the footer.
        sBody = sBody.Replace("{CompanyID}", v_sCompanyName).Replace("{Date}", v_sCurrentPath).Replace("{DateMonth}", v_Today.ToString("MMMM")) _
                        .Replace("{DateYear}", v_Today.ToString("yyyy")).Replace("{NextMYear}", v_NextMonthDate.ToString("yyyy")) _
                        .Replace("{NextM}", v_NextMonthDate.ToString("MMMM"))
        ' Only the footer swaps {CompanyDetails} for the company name, address, phone and fax
        ' block built above.
        v_Footer = v_EmailSetting.EmailLine5.Replace("{CompanyDetails}", CompanyName) + vbCrLf
        Me.TxtSubject.Text = v_Subject
        txtEmailCc.Text = v_EmailSetting.EmailCc
        ' The editors show line breaks where the template has "<br />". The sBody field keeps the
        ' markup.
        Me.MmEditBody.Text = sBody.Replace("<br />", vbCrLf)
        Me.txtFooter.Text = v_Footer.Replace("<br />", vbCrLf)
        v_arrObj = arrObj
        v_gReportName = v_sReportName

    End Sub

    ''' <summary>
    ''' IndexFromPoint returns a negative index when the mouse is not over an item, and then no
    ''' tooltip is set. Items are DataRowViews because every data source bound to the list is a
    ''' DataTable.
    ''' </summary>
    Private Sub ToolTipController1_GetActiveObjectInfo(sender As Object, e As DevExpress.Utils.ToolTipControllerGetActiveObjectInfoEventArgs) Handles ToolTipController1.GetActiveObjectInfo
        If e.SelectedControl Is Me.cblClients Then
            Dim cblClientsCast As DevExpress.XtraEditors.CheckedListBoxControl = TryCast(e.SelectedControl, DevExpress.XtraEditors.CheckedListBoxControl)
            Dim index As Integer = Me.cblClients.IndexFromPoint(e.ControlMousePosition)
            If cblClientsCast.ItemCount > 0 AndAlso Not index < 0 Then
                Dim drv = TryCast(Me.cblClients.GetItem(index), DataRowView)
                Dim newInfo As New DevExpress.Utils.ToolTipControlInfo(index, drv("qFundCode").ToString() + "( " + drv("FundName").ToString() + " )" + System.Environment.NewLine + drv("Email").ToString() + System.Environment.NewLine)
                e.Info = newInfo
            End If
        End If
    End Sub


    ''' <summary>
    ''' Builds one row per checked client and passes all rows and both attachments to the service in
    ''' a single call. Declining the confirmation leaves the form unchanged, and any exception is
    ''' shown while the form stays open.
    ''' </summary>
    Private Sub BtnSend_Click(sender As Object, e As EventArgs) Handles BtnSend.Click
        Try
            If XtraMessageBox.Show("Confirm Send Email?", "Send Email", MessageBoxButtons.YesNo, MessageBoxIcon.Question) <> Windows.Forms.DialogResult.Yes Then
                Exit Sub
            End If
            Me.ProgressBar.EditValue = 0
            Me.LabelProgress.Text = "Sending..."
            Me.ProgressBar.Refresh()
            Me.LabelProgress.Refresh()
            Dim spath As String
            Dim spath2 As String
            Dim fname As String
            Dim fname2 As String
            Dim fs As FileStream
            Dim br As BinaryReader
            Dim fs2 As FileStream
            Dim br2 As BinaryReader
            fname = ""
            fname2 = ""
            ' The table name and column set make up the row layout that
            ' SendMailListWithGenerateCrystalReport receives.
            Dim sFunds As DataTable = New DataTable()
            Dim buff As Byte() = Nothing, buff2 As Byte() = Nothing
            sFunds.TableName = "dtInfo"
            sFunds.Columns.Add("qFundCode", GetType(String))
            sFunds.Columns.Add("Param", GetType(String))
            sFunds.Columns.Add("Value", GetType(String))
            sFunds.Columns.Add("Email", GetType(String))
            sFunds.Columns.Add("EmailSubject", GetType(String))
            sFunds.Columns.Add("EmailBody", GetType(String))
            sFunds.Columns.Add("EmailCC", GetType(String))
            sFunds.Columns.Add("UserID", GetType(String))
            sFunds.Columns.Add("Attachment", GetType(String))
            sFunds.Columns.Add("Attachment2", GetType(String))
            sFunds.Columns.Add("AttachPassword", GetType(String))

            spath = Me.txtSelectedFile.Text
            spath2 = Me.txtSelectedFile2.Text

            ' The whole file is read into memory. CInt throws OverflowException for files larger
            ' than Integer.MaxValue bytes, and that exception ends in the Catch.
            If spath <> "" Then
                fs = New FileStream(spath, FileMode.Open, FileAccess.Read)
                br = New BinaryReader(fs)
                Dim numbytes As Long = New FileInfo(spath).Length
                buff = br.ReadBytes(CInt(numbytes))
                fs.Close()
                fs.Dispose()

                ' Rows carry only the file name. The bytes go to the service once as buff or buff2
                ' and are shared by every recipient.
                fname = Path.GetFileName(Me.txtSelectedFile.Text)
            End If

            If spath2 <> "" Then
                fs2 = New FileStream(spath2, FileMode.Open, FileAccess.Read)
                br2 = New BinaryReader(fs2)
                Dim numbytes2 As Long = New FileInfo(spath2).Length
                buff2 = br2.ReadBytes(CInt(numbytes2))
                fs2.Close()
                fs2.Dispose()

                fname2 = Path.GetFileName(Me.txtSelectedFile2.Text)
            End If


            Dim nctr As Integer = 1
            Dim paramString As String
            Dim valueString As String

            ' Subject, CC and body come from the editors as the user left them, so edits made
            ' after Init are sent.
            For Each drv As DataRowView In Me.cblClients.CheckedItems
                Dim Arr As DataRow = sFunds.NewRow
                Arr("qFundCode") = drv("qFundCode")
                Arr("Email") = drv("Email")
                Arr("UserID") = PelnoVik.SecurityManager.CurrentUser.U_ID
                Arr("EmailSubject") = Me.TxtSubject.Text
                Arr("EmailCC") = Me.txtEmailCc.Text
                Arr("EmailBody") = Me.MmEditBody.Text
                Arr("Attachment") = fname
                Arr("Attachment2") = fname2
                Arr("AttachPassword") = ""

                ' Only the fund entry changes between clients. With keys FundCode and EndDate and
                ' fund A1, the row gets Param "FundCode|EndDate" and Value "A1|" followed by the
                ' end value, so the two strings line up by position.
                reportParams.Item(fundCodeParamName) = drv("qFundCode")

                Dim index As Integer = 0
                Dim listParams As String() = Nothing
                Dim listValue As String() = Nothing

                For Each kvp As KeyValuePair(Of String, String) In reportParams
                    ReDim Preserve listParams(index)
                    listParams(index) = kvp.Key
                    ReDim Preserve listValue(index)
                    listValue(index) = kvp.Value
                    index = index + 1
                Next

                If Not listParams Is Nothing Then
                    paramString = String.Join("|", listParams)
                End If

                If Not listValue Is Nothing Then
                    valueString = String.Join("|", listValue)
                End If

                Dim newReportName As String = v_gReportName & " - " & drv("qFundCode")

                Arr("Param") = paramString
                Arr("Value") = valueString

                sFunds.Rows.Add(Arr)
                nctr = nctr + 1
            Next
            ' The report is not run in this form. The service gets the report path and the rows,
            ' which is why the message below says the emails "will be" sent.
            PelnoVik.FendarenServices.CALSAVOGeneralService.SendMailListWithGenerateCrystalReport(_reportDocument.FilePath, v_gReportName, sFunds, buff, buff2)
            Dim v_SentTo As String = Me.cblClients.CheckedItems.Count.ToString
            Me.ProgressBar.EditValue = 0
            Me.ProgressBar.Update()
            Me.ProgressBar.Refresh()

            Me.LabelProgress.Text = "Emails sent out to " & v_SentTo & " cilents."
            Me.LabelProgress.Refresh()

            MsgBox("Email(s) will be sent to " & v_SentTo & " cilents.", MsgBoxStyle.Information + MsgBoxStyle.OkOnly, "Done")

            ' The form closes only when every step succeeded.
            Me.Close()
        Catch ex As Exception
            MessageBox.Show(ex.Message, MYLanguage.Str_Error, MessageBoxButtons.OK, MessageBoxIcon.Error)
        End Try
    End Sub


    ''' <summary>
    ''' The dialog result is ignored. On Cancel, FileName is empty, which clears the box, and
    ''' BtnSend then sends no first attachment.
    ''' </summary>
    Private Sub ButtonEdit1_EditValueChanged(sender As Object, e As EventArgs) Handles txtSelectedFile.ButtonClick
        Try
            Dim fd As New OpenFileDialog

            fd.ShowDialog()

            ' Writes the form-level spath field. BtnSend reads the text box instead, through its
            ' own local spath.
            spath = fd.FileName()

            txtSelectedFile.Text = spath
        Catch ex As Exception
            MessageBox.Show(ex.Message, MYLanguage.Str_Error, MessageBoxButtons.OK, MessageBoxIcon.Error)
        End Try
    End Sub

    ''' <summary>
    ''' Same picker for the second attachment, but it is bound to the box's Click event rather than
    ''' ButtonClick.
    ''' </summary>
    Private Sub txtSelectedFile2_EditValueChanged(sender As Object, e As EventArgs) Handles txtSelectedFile2.Click
        Try
            Dim fd As New OpenFileDialog

            fd.ShowDialog()

            spath = fd.FileName()

            txtSelectedFile2.Text = spath
        Catch ex As Exception
            MessageBox.Show(ex.Message, MYLanguage.Str_Error, MessageBoxButtons.OK, MessageBoxIcon.Error)
        End Try
    End Sub

    ''' <summary>
    ''' Keeps letters and digits only, then takes up to four characters. It uses the last four of
    ''' comRegNo when present and not "N/A" (any case), for example "AB-12345" becomes "2345".
    ''' Otherwise it uses the last four of ICNumber when Nationality contains "malaysia", for
    ''' example "A1-B2-C3" becomes "B2C3". Otherwise it uses the first four of the upper-cased
    ''' FirstName, for example "Ab Cd Ef" becomes "ABCD". Nationality and FirstName must not be
    ''' Nothing on the paths that call ToString on them.
    ''' </summary>
    Private Function GenerateICNumberPasswordPrefix_ALRORA(ByVal comRegNo As String, ByVal Nationality As String, ByVal ICNumber As String, ByVal FirstName As String) As String
        Dim prefix As String = comRegNo
        If String.IsNullOrEmpty(comRegNo) OrElse comRegNo.ToUpper.Equals("N/A") Then
            If Nationality.ToString.ToLower.Contains("malaysia") Then
                prefix = ICNumber
                prefix = System.Text.RegularExpressions.Regex.Replace(prefix, "[^a-zA-Z0-9]", "")
                If prefix.Length > 4 Then
                    prefix = prefix.Substring(prefix.Length - 4)
                Else
                    prefix = prefix
                End If
            Else
                prefix = FirstName.ToString.ToUpper
                prefix = System.Text.RegularExpressions.Regex.Replace(prefix, "[^a-zA-Z0-9]", "")
                If prefix.Length > 4 Then
                    prefix = prefix.Substring(0, 4)
                Else
                    prefix = prefix
                End If
            End If
        Else
            prefix = System.Text.RegularExpressions.Regex.Replace(prefix, "[^a-zA-Z0-9]", "")
            If prefix.Length > 4 Then
                prefix = prefix.Substring(prefix.Length - 4)
            Else
                prefix = prefix
            End If
        End If

        Return prefix
    End Function

    ''' <summary>
    ''' Turns the service's connection segments into a ConnectionInfo, sets every parameter and then
    ''' applies the logon to the subreports and the main report. A missing report file throws, and
    ''' the caller's Catch shows the message.
    ''' </summary>
    Private Sub ConfigureCrystalReports(ov_ReportDocument As ReportDocument, ByVal params As Dictionary(Of String, String), ByVal reportFullPath As String)

        Dim myConnectionInfo As New ConnectionInfo()
        Dim ar() As String
        Dim x As Integer
        Dim astrArgs() As String
        Dim v_key As String
        Dim v_value As String
        ar = PelnoVik.FendarenServices.RadarReportService.GetConnectionInfo()
        If Not File.Exists(reportFullPath) Then
            Throw New Exception("Error! The Report Not Exists.")
        End If

        With myConnectionInfo
            .IntegratedSecurity = False
            For x = 0 To ar.Length - 1
                If Len(ar(x)) > 0 Then
                    ' Splitting with a limit of 2 keeps any "=" inside the value, such as in a
                    ' password. Each non-empty segment must contain "=", or astrArgs(1) is out of
                    ' range. Keys are compared upper-cased, and keys not listed are ignored.
                    astrArgs = Split(ar(x), "=", 2)
                    v_key = astrArgs(0)
                    v_value = astrArgs(1)
                    Select Case UCase(v_key)
                        Case "DATA SOURCE"
                            .ServerName = v_value

                        Case "INITIAL CATALOG", "DATABASE"
                            .DatabaseName = v_value

                        Case "USER ID"
                            .UserID = v_value

                        Case "PASSWORD"
                            .Password = v_value
                    End Select
                End If
            Next x
        End With

        ' Values are passed as strings, not typed values.
        For Each kvp As KeyValuePair(Of String, String) In params
            ov_ReportDocument.SetParameterValue(kvp.Key, kvp.Value)
        Next

        SetDBLogonForSubreports(myConnectionInfo, ov_ReportDocument)
        SetDBLogonForReport(myConnectionInfo, ov_ReportDocument)
    End Sub


    ''' <summary>
    ''' Crystal holds logon details per table, so every table of the given document gets the same
    ''' ConnectionInfo.
    ''' </summary>
    Private Sub SetDBLogonForReport(ByVal myConnectionInfo As ConnectionInfo, ByVal myReportDocument As ReportDocument)
        Dim myTables As CrystalDecisions.CrystalReports.Engine.Tables =
            myReportDocument.Database.Tables
        For Each myTable As CrystalDecisions.CrystalReports.Engine.Table In myTables
            Dim myTableLogonInfo As TableLogOnInfo =
                myTable.LogOnInfo
            myTableLogonInfo.ConnectionInfo = myConnectionInfo
            myTable.ApplyLogOnInfo(myTableLogonInfo)
        Next myTable

    End Sub

    ''' <summary>
    ''' Looks only at report objects placed directly in the main report's sections and opens each
    ''' subreport by name to apply the logon to its tables.
    ''' </summary>
    Private Sub SetDBLogonForSubreports(ByVal myConnectionInfo As ConnectionInfo, ByVal myReportDocument As ReportDocument)
        Dim mySections As CrystalDecisions.CrystalReports.Engine.Sections =
         myReportDocument.ReportDefinition.Sections

        For Each mySection As CrystalDecisions.CrystalReports.Engine.Section In mySections
            Dim myReportObjects As ReportObjects = mySection.ReportObjects

            ' apply the same logon to every subreport
            For Each rptObj As ReportObject In myReportObjects
                If rptObj.Kind = ReportObjectKind.SubreportObject Then
                    Dim mySuReportObject As SubreportObject =
                        CType(rptObj, SubreportObject)

                    Dim mysubReportDocument As ReportDocument =
                        mySuReportObject.OpenSubreport(mySuReportObject.SubreportName)

                    SetDBLogonForReport(myConnectionInfo, mysubReportDocument)
                End If
            Next
        Next mySection
    End Sub

    ''' <summary>
    ''' When checked, runs the report for every fund now in the list, checked or not, and keeps only
    ''' those whose rowset cursor is not at EOF. Rebinding the list clears all check marks, and
    ''' unchecking re-queries the full list. The fund entry of reportParams is left at the last fund
    ''' tried.
    ''' </summary>
    Private Sub chkExcludeEmptyClient_CheckedChanged(sender As Object, e As EventArgs) Handles chkExcludeEmptyClient.CheckedChanged
        Try
            If chkExcludeEmptyClient.Checked Then

                Dim rpt As New ReportDocument
                ' One document is loaded and reconfigured for each fund instead of being reloaded
                ' for every item.
                rpt.Load(_reportDocument.FilePath)
                Dim dt As New DataTable
                dt.Columns.Add("qFundCode", GetType(String))
                dt.Columns.Add("FundName", GetType(String))
                dt.Columns.Add("DisplayName", GetType(String))
                dt.Columns.Add("Email", GetType(String))


                For index As Integer = 0 To Me.cblClients.ItemCount - 1
                    Dim drv = TryCast(Me.cblClients.GetItem(index), DataRowView)
                    Dim fundCode = drv("qFundCode").ToString()

                    reportParams.Item(fundCodeParamName) = fundCode

                    ConfigureCrystalReports(rpt, reportParams, _reportDocument.FilePath)

                    If Not rpt.ReportClientDocument.RowsetController.CreateCursor(Nothing, Nothing, 0).IsEOF Then
                        Dim nRow As DataRow = dt.NewRow
                        nRow("qFundCode") = drv("qFundCode")
                        nRow("FundName") = drv("FundName")
                        ' Rebuilt in the same qFundCode(Email) format the lookup query produces,
                        ' so the display matches the full list.
                        nRow("DisplayName") = drv("qFundCode") & "(" & drv("Email") & ")"
                        nRow("Email") = drv("Email")
                        dt.Rows.Add(nRow)
                    End If


                Next index

                Me.cblClients.DataSource = dt
                Me.cblClients.ValueMember = "qFundCode"
                Me.cblClients.DisplayMember = "DisplayName"
            Else
                ' The checkbox is visible only in multi-client mode, so restoring the all-clients
                ' query matches how Init filled the list.
                Me.cblClients.DataSource = GetDataSourceForAllClients(v_fundCode)
                Me.cblClients.ValueMember = "qFundCode"
                Me.cblClients.DisplayMember = "DisplayName"
            End If

        Catch ex As Exception
            MessageBox.Show(ex.Message, MYLanguage.Str_Error, MessageBoxButtons.OK, MessageBoxIcon.Error)
        End Try
    End Sub

    ''' <summary>
    ''' Checks or unchecks every item currently bound, including after the exclude-empty filter has
    ''' rebound the list.
    ''' </summary>
    Private Sub chkSelectAll_CheckedChanged(sender As Object, e As EventArgs) Handles chkSelectAll.CheckedChanged
        If chkSelectAll.Checked Then
            For i As Integer = 0 To Me.cblClients.ItemCount - 1
                Me.cblClients.SetItemChecked(i, True)
            Next
        Else
            For i As Integer = 0 To Me.cblClients.ItemCount - 1
                Me.cblClients.SetItemChecked(i, False)
            Next
        End If
    End Sub

    ''' <summary>
    ''' Needs at least one checked client. If the dialog is cancelled nothing happens. Otherwise any
    ''' existing file is deleted, because FileMode.CreateNew below throws when the file exists. The
    ''' read-only attribute is cleared first so the delete can succeed.
    ''' </summary>
    Private Sub btnDownloadReport_Click(sender As Object, e As EventArgs) Handles btnDownloadReport.Click
        Try
            If Me.cblClients.CheckedItemsCount <= 0 Then
                MsgBox("Please check at least one clients to generate the report", MsgBoxStyle.OkOnly + MsgBoxStyle.Information, "Download")
            Else
                Dim dialog_save As New SaveFileDialog()
                dialog_save.Filter = "Zip file|*.zip"
                dialog_save.Title = "Save reports zip file"
                dialog_save.FileName = "clientReports.zip" ' Default file name
                Dim result As DialogResult = dialog_save.ShowDialog()

                Select Case result
                    Case Windows.Forms.DialogResult.Yes, Windows.Forms.DialogResult.OK
                        If System.IO.File.Exists(dialog_save.FileName) Then
                            System.IO.File.SetAttributes(dialog_save.FileName, System.IO.FileAttributes.Normal)
                            System.IO.File.Delete(dialog_save.FileName)
                        End If

                        Dim myConnectionInfo As New ConnectionInfo()
                        Dim ar() As String
                        Dim x As Integer
                        Dim astrArgs() As String
                        Dim v_key As String
                        Dim v_value As String

                        With myConnectionInfo
                            .IntegratedSecurity = False
                            ' Same parsing as ConfigureCrystalReports, but this path has no check
                            ' that the report file exists before loading it.
                            ar = PelnoVik.FendarenServices.RadarReportService.GetConnectionInfo()
                            For x = 0 To ar.Length - 1
                                If Len(ar(x)) > 0 Then
                                    astrArgs = Split(ar(x), "=", 2)
                                    v_key = astrArgs(0)
                                    v_value = astrArgs(1)
                                    Select Case UCase(v_key)
                                        Case "DATA SOURCE"
                                            .ServerName = v_value

                                        Case "INITIAL CATALOG", "DATABASE"
                                            .DatabaseName = v_value

                                        Case "USER ID"
                                            .UserID = v_value

                                        Case "PASSWORD"
                                            .Password = v_value
                                    End Select
                                End If
                            Next x
                        End With

                        Using stream As FileStream = New FileStream(dialog_save.FileName, FileMode.CreateNew)
                            ' leaveOpen is True, so disposing the archive writes the zip directory
                            ' into a stream that the outer Using then closes.
                            Using archive As ZipArchive = New ZipArchive(stream, ZipArchiveMode.Create, True)

                                ' One document is reused. Each pass overwrites every parameter and
                                ' reapplies the logon before exporting.
                                Dim rpt As New ReportDocument
                                rpt.Load(_reportDocument.FilePath)

                                For Each drv As DataRowView In Me.cblClients.CheckedItems
                                    Dim fundCode = drv("qFundCode").ToString()
                                    reportParams.Item(fundCodeParamName) = fundCode

                                    For Each kvp As KeyValuePair(Of String, String) In reportParams
                                        rpt.SetParameterValue(kvp.Key, kvp.Value)
                                    Next

                                    SetDBLogonForSubreports(myConnectionInfo, rpt)
                                    SetDBLogonForReport(myConnectionInfo, rpt)

                                    Dim newReportName = v_gReportName + " - " + fundCode

                                    ' Each fund becomes a zip entry named "<report> - <fund>.pdf",
                                    ' and the exported stream is copied into it.
                                    Dim excelStream = rpt.ExportToStream(ExportFormatType.PortableDocFormat)

                                    Using entryStream As Stream = archive.CreateEntry(newReportName + ".pdf", CompressionLevel.Fastest).Open()
                                        excelStream.CopyTo(entryStream)
                                    End Using
                                Next
                            End Using
                        End Using
                        ' Reached only after every checked fund has been exported. An exception
                        ' partway through shows the error instead.
                        MsgBox("File downloaded to " + dialog_save.FileName + " successfully", MsgBoxStyle.OkOnly + MsgBoxStyle.Information, "Download Success")
                End Select
            End If
        Catch ex As Exception
            MessageBox.Show(ex.Message, MYLanguage.Str_Error, MessageBoxButtons.OK, MessageBoxIcon.Error)
        End Try
    End Sub

    ''' <summary>
    ''' Public helper that sets parameters from the stored editors using their raw editValue
    ''' objects, not the string copies kept in reportParams. Editors with an empty name are skipped.
    ''' </summary>
    Public Sub SetValueForParameter(ByVal myReportDocument As ReportDocument)
        For i As Integer = 0 To v_arrObj.Count - 1
            If v_arrObj(i).name.ToString() <> "" Then
                myReportDocument.SetParameterValue(v_arrObj(i).name, v_arrObj(i).editValue)
            End If
        Next i
    End Sub

    Private Sub btnPreviewEmail_Click(sender As Object, e As EventArgs) Handles btnPreviewEmail.Click
        Try
            ' Shows the template body computed in Init, not edits made in MmEditBody.
            Dim formema As New FormEmailTemplate(sBody)
            formema.ShowDialog()
        Catch ex As Exception
            MessageBox.Show(ex.Message, MYLanguage.Str_Error, MessageBoxButtons.OK, MessageBoxIcon.Error)
        End Try
    End Sub

    ''' <summary>
    ''' Fund list from dbo.fn_FundList for the current company, limited to rows with ShadowFlag 0,
    ''' UPMultiClassType other than 5 and a non-empty email.
    ''' </summary>
    Private Function GetDataSourceForAllClients(ByVal qfundcode As String) As PelnoVik.RS_UtilityService.dsCALSAVOGeneral.GeneralLookUpDataTable
        Return PelnoVik.FendarenServices.UtilityService.GetLookUpData("qFundCode|FundName|Email|DisplayName = qFundCode + '(' + Email + ')'",
                                                                        "dbo.fn_FundList('" & MdlGlobalVariable.g_CurrentCompanyID & "','" & Replace(qfundcode, "'", "''") & "')", "", " ShadowFlag=0 and UPMultiClassType<>5 and email<>''", vbNullString, vbNullString)
    End Function

    ''' <summary>
    ''' Single fund read from aaDORDAVIOFundCalsavo by exact qFundCode. This query has no email
    ''' filter, so a fund with an empty email is still listed.
    ''' </summary>
    Private Function GetDataSourceForOneClients(ByVal qfundcode As String) As PelnoVik.RS_UtilityService.dsCALSAVOGeneral.GeneralLookUpDataTable
        Return PelnoVik.FendarenServices.UtilityService.GetLookUpData("qFundCode|FundName|Email|DisplayName = qFundCode + '(' + Email + ')'",
                                                                        "aaDORDAVIOFundCalsavo", "", " ShadowFlag=0 and UPMultiClassType<>5 and qFundCode='" & Replace(qfundcode, "'", "''") & "'", vbNullString, vbNullString)
    End Function

End Class
