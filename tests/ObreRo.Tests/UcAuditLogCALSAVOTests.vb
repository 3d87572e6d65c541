Imports ObreRo
Imports Xunit

''' <summary>
''' The audit log: Load asks for the log of the whole days of the range, narrowed to the user and the
''' table when they are filled, and shows it.
''' </summary>
Public Class UcAuditLogCALSAVOTests

    ''' <summary>
    ''' Drives the audit log screen against a TestServer: each test writes the screen's permission
    ''' and any rows a log query returns, starts the server, opens the screen and presses Load. The
    ''' first test checks that the date range is widened to whole days and that the returned row
    ''' reaches the grid. The second checks which of three queries the filled user and table filters
    ''' choose. The third checks that Print Preview renders the loaded log on a machine without a
    ''' printer.
    ''' </summary>
    <Fact>
    Public Sub LoadAsksForTheWholeDaysOfTheUserAndShowsTheLog()
        Using Server As New TestServer
            Server.WritePermission("UcAuditLogCALSAVO")
            Server.WriteRows("SettingService", "GetaaDORDAVIOAuditLogByDateRangeUser", New PelnoVik.RS_Setting.dsCALSAVOGeneral.aaDORDAVIOAuditLogDataTable,
                "A_ID=7;ActionDate=2024-03-02T10:00:00;ActionType=UPDATE;TableName=aaFund;UserID=ALICE")
            Server.Start()
            Dim Screen As UcAuditLogCALSAVO = Server.OpenScreen("UcAuditLogCALSAVO")
            Screen.CmbUser.EditValue = "ALICE"
            Screen.DtStart.DateTime = New Date(2024, 3, 1, 15, 30, 0)
            Screen.DtEnd.DateTime = New Date(2024, 3, 5, 9, 0, 0)
            Screen.BtnLoad.PerformClick()

            ' The start of 1 March 15:30 is sent as 00:00:00 and the end of 5 March 09:00 as
            ' 23:59:59, so every action on both boundary days falls inside the range.
            Dim Sent As String = Server.Request("GetaaDORDAVIOAuditLogByDateRangeUser")
            Assert.Contains("v_dtStartDate = 2024-03-01T00:00:00", Sent)
            Assert.Contains("v_dtEndDate = 2024-03-05T23:59:59", Sent)
            Assert.Contains("v_sUserID = ALICE", Sent)
            Assert.Equal(1, Screen.GridViewData.RowCount)
            Assert.Equal("aaFund", Screen.GridViewData.GetRowCellValue(0, "TableName"))
        End Using
    End Sub

    <Fact>
    Public Sub TheFilledFiltersPickTheQuery()
        Using Server As New TestServer
            Server.WritePermission("UcAuditLogCALSAVO")
            Server.Start()
            Dim Screen As UcAuditLogCALSAVO = Server.OpenScreen("UcAuditLogCALSAVO")
            ' Only the table is filled here, so the table-only query is the one asked for.
            Screen.CmbTable.EditValue = "aaFund"
            Screen.BtnLoad.PerformClick()
            Assert.Contains("v_sTableName = aaFund", Server.Request("GetaaDORDAVIOAuditLogByDateRangeTable"))

            Screen.CmbUser.EditValue = "ALICE"
            Screen.BtnLoad.PerformClick()
            Assert.Contains("v_sTableName = aaFund", Server.Request("GetaaDORDAVIOAuditLogByDateRangeUserTable"))

            ' Clearing both filters falls back to the plain date range query, which still carries
            ' the start date.
            Screen.CmbUser.EditValue = Nothing
            Screen.CmbTable.EditValue = Nothing
            Screen.BtnLoad.PerformClick()
            Assert.Contains("v_dtStartDate = ", Server.Request("GetaaDORDAVIOAuditLogByDateRange"))
        End Using
    End Sub

    <Fact>
    Public Sub PreviewShowsTheLoadedLogOnAPage()
        Using Server As New TestServer
            Server.WritePermission("UcAuditLogCALSAVO")
            Server.WriteRows("SettingService", "GetaaDORDAVIOAuditLogByDateRange", New PelnoVik.RS_Setting.dsCALSAVOGeneral.aaDORDAVIOAuditLogDataTable,
                "A_ID=7;ActionDate=2024-03-02T10:00:00;ActionType=UPDATE;TableName=aaFund;UserID=ALICE")
            Server.Start()
            Dim Screen As UcAuditLogCALSAVO = Server.OpenScreen("UcAuditLogCALSAVO")
            Screen.BtnLoad.PerformClick()

            ' this machine has no printer: the preview still shows the page, and no error
            Dim Pages As New List(Of PictureBox)
            ' The handler collects the preview's page images and then closes the preview through
            ' its cancel button, so the modal returns and Click can report its one caption.
            Assert.Equal({"Print Preview"}, Click(Screen.BtnPrintPreview, Sub(Preview)
                                                                               Pages.AddRange(Preview.Controls.OfType(Of PictureBox)())
                                                                               CType(Preview.CancelButton, Button).PerformClick()
                                                                           End Sub))
            ' The single loaded row gives one page image.
            Assert.Equal(1, Pages.Count)
        End Using
    End Sub

End Class
