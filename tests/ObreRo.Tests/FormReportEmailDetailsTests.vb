Imports CrystalDecisions.CrystalReports.Engine
Imports ObreRo
Imports PelnoVik
Imports Xunit

''' <summary>
''' The report e-mail form, as a report screen opens it with its parameter controls and report: the
''' fund's client is listed and checked, the subject and body come from the e-mail setting, and Send
''' hands the list with each client's report parameters to the back end.
''' </summary>
Public Class FormReportEmailDetailsTests

    <Fact>
    Public Sub SendHandsTheCheckedClientsWithTheirReportParametersToTheBackEnd()
        Using Server As New TestServer
            ' One answer serves every look-up of the form: the fund list, the e-mail setting's ID and the company.
            Dim Lookup As New DataTable("GeneralLookUp")
            For Each Column As String In {"qFundCode", "FundName", "Email", "DisplayName", "CompanyName", "Address", "Tel", "Fax"}
                Lookup.Columns.Add(Column)
            Next
            Lookup.Rows.Add("F1", "Fund One", "client@example.com", "F1(client@example.com)", "Test Co", "1 Street", "111", "222")
            Dim Written As New IO.StringWriter
            Lookup.WriteXml(Written, XmlWriteMode.WriteSchema)
            Server.WriteData("UtilityService", "GetLookUpData", Written.ToString())
            Server.WriteData("UtilityService", "GetDesc", "Test Co")
            Server.WriteRows("CALSAVOTranService", "GetFundByCode", New RS_CALSAVOTran.dsCALSAVOTran.aaDORDAVIOFundCalsavoDataTable, "qFundCode=F1")
            Server.WriteRows("CALSAVOGeneralService", "GetEmailSettingbyID", New RS_RadarReport.dsCALSAVOGeneral._EmailSettingDataTable,
                "EmailSubject={ReportName} for {DateMonth} {DateYear};EmailLine1=Dear client,;EmailLine2=Your statement of {Date}.;EmailLine3=-;EmailLine4=-;EmailLine5={CompanyDetails};EmailCc=ops@example.com")
            Server.Start()
            Server.SignIn()
            Dim Report As New ReportDocument
            Dim ReportFile As String = IO.Path.Combine(Server.DataFolder, "Statement.rpt")
            IO.File.WriteAllText(ReportFile, "<NewDataSet />")
            Report.Load(ReportFile)

            Dim Email As New FormReportEmailDetails({New DevExpress.XtraEditors.TextEdit With {.Name = "txtFundCode", .EditValue = "F1"},
                                                    New DevExpress.XtraEditors.TextEdit With {.Name = "dtpEndDate", .EditValue = "31-Mar-2024"}}, "Statement", Report)
            Email.Show()
            Assert.Equal("Statement for March 2024", Email.TxtSubject.Text)
            Assert.Equal(1, Email.cblClients.CheckedItems.Count)
            Assert.Equal("ops@example.com", Email.txtEmailCc.Text)
            Using Answers As New ModalAnswers(ModalAnswers.Press(DialogResult.Yes), ModalAnswers.Press(DialogResult.OK))
                Email.BtnSend.PerformClick()
                Assert.EndsWith("Email(s) will be sent to 1 cilents.", Answers.Text.Last())
            End Using

            Dim Sent As String = Server.Request("SendMailListWithGenerateCrystalReport")
            Assert.Contains("Statement.rpt", Sent)
            Assert.Contains("<qFundCode>F1</qFundCode>", Sent)
            Assert.Contains("<Email>client@example.com</Email>", Sent)
            Assert.Contains("<Param>txtFundCode|dtpEndDate</Param>", Sent)
            Assert.Contains("<Value>F1|31-Mar-2024</Value>", Sent)
            Assert.Contains("<EmailCC>ops@example.com</EmailCC>", Sent)
            Assert.Contains("<UserID>" & TestServer.UserID & "</UserID>", Sent)
        End Using
    End Sub

End Class
