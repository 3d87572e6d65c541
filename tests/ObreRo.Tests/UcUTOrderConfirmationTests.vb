Imports System.IO
Imports ObreRo
Imports Xunit

''' <summary>
''' The UT order confirmation: on opening it shows the report of the company's report folder, logged
''' on to the back end's database, with the company and the user as its parameters.
''' </summary>
Public Class UcUTOrderConfirmationTests

    <Fact>
    Public Sub OpeningShowsTheReportOfTheCompanyAndUser()
        Using Server As New TestServer
            Dim ReportFolder As String = Path.Combine(Server.DataFolder, "reports") & Path.DirectorySeparatorChar
            Directory.CreateDirectory(ReportFolder)
            File.WriteAllText(ReportFolder & "CrUTOrderConfirmation.rpt", <NewDataSet><Orders><OrderNo>UT001</OrderNo></Orders></NewDataSet>.ToString())
            Server.WritePermission("UcUTOrderConfirmation")
            Server.WriteData("UtilityService", "GetCompanySetting", ReportFolder)
            Server.WriteData("RadarReportService", "GetConnectionInfo",
                <ArrayOfString><string>Data Source=DBHOST</string><string>Initial Catalog=BACKOFFICE</string><string>User ID=rpt</string><string>Password=pw</string></ArrayOfString>.ToString())
            Server.Start()

            Dim Screen As UcUTOrderConfirmation = Server.OpenScreen("UcUTOrderConfirmation")

            Dim Viewer As Control = Screen.Controls("CrystalReportViewer")
            Dim Shown As String = Viewer.Controls(0).Text
            Assert.Contains("CrUTOrderConfirmation.rpt", Shown)
            Assert.Contains("#1 = %%", Shown)
            Assert.Contains("#2 = " & TestServer.UserID, Shown)
            Assert.Contains("#6 = Prepare Title", Shown)
            Assert.Contains("Table: Orders (server DBHOST, database BACKOFFICE, user rpt)", Shown)
            Assert.Contains("UT001", Shown)
        End Using
    End Sub

End Class
