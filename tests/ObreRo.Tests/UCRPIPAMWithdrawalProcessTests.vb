Imports System.IO
Imports ObreRo
Imports Xunit
Imports Excel = Microsoft.Office.Interop.Excel

''' <summary>
''' The withdrawal screen: requests typed in or uploaded from Excel and saved, approved or rejected,
''' confirmed into a batch, removed, printed; the batch form opened for a batch.
''' </summary>
Public Class UCRPIPAMWithdrawalProcessTests
    Implements IDisposable

    Private ReadOnly Server As New TestServer
    ''' <summary>
    ''' Ok and Yes are shared delegates that answer message boxes and confirmations in the order
    ''' they are given to ModalAnswers.
    ''' </summary>
    Private Shared ReadOnly Ok As Action(Of Form) = ModalAnswers.Press(DialogResult.OK)
    Private Shared ReadOnly Yes As Action(Of Form) = ModalAnswers.Press(DialogResult.Yes)

    ''' <summary>
    ''' By default the user holds no role that the screen's queries look for (zero query rows), and
    ''' two requests wait for approval: T1 (PS0001, PARTIAL, 10000) and T2 (PS0002, FULL, 20000),
    ''' both with status W.
    ''' </summary>
    Public Sub New()
        Server.WritePermission("UCRPIPAMWithdrawalProcess")
        Server.WriteData("UtilityService", "GetBoBizDate", "2024-03-15")
        Server.WriteData("UtilityService", "GetDesc", "Pacific Fund")
        ' Tests that need the user to be in a role call WriteQueryRows again before opening the
        ' screen, which overwrites this empty reply.
        WriteQueryRows(0)
        Server.WriteData("CapitalService", "GetCYDATRAWithdrawalByBatchIDNStatus", FormCYDATRAWithdrawalProcessTests.Withdrawals(
            FormCYDATRAWithdrawalProcessTests.Withdrawal("T1", "PS0001", "PARTIAL", 10000, "W"),
            FormCYDATRAWithdrawalProcessTests.Withdrawal("T2", "PS0002", "FULL", 20000, "W")))
        Server.Start()
    End Sub

    Public Sub Dispose() Implements IDisposable.Dispose
        ' Shutdown runs inside ModalAnswers so that a dialog raised while closing does not block.
        Using Answers As New ModalAnswers()
            Server.Dispose()
        End Using
    End Sub

    ''' <summary>What the screen's own queries (GetDynamicData) find: Count rows.</summary>
    Private Sub WriteQueryRows(ByVal Count As Integer)
        ' The table's name and its qBatchID column give the reply its shape; its rows hold "1" up
        ' to Count, and a Count of 0 writes the schema with no rows.
        Dim Rows As New DataTable("sp_DynamicSQL")
        Rows.Columns.Add("qBatchID")
        For i As Integer = 1 To Count
            Rows.Rows.Add(i.ToString())
        Next
        Using Text As New StringWriter
            ' WriteSchema puts the column definition in the XML, so even an empty table is read
            ' back with its column.
            Rows.WriteXml(Text, XmlWriteMode.WriteSchema)
            Server.WriteData("UtilityService", "GetDynamicData", Text.ToString())
        End Using
    End Sub

    Private Function OpenScreen() As UCRPIPAMWithdrawalProcess
        Dim Screen As UCRPIPAMWithdrawalProcess = Nothing
        Using Answers As New ModalAnswers()
            Screen = Server.OpenScreen("UCRPIPAMWithdrawalProcess")
        End Using
        Return Screen
    End Function

    Private Shared Function Column(ByVal Screen As UCRPIPAMWithdrawalProcess, ByVal FieldName As String) As Object()
        ' Reads one field from every row of gvCapital in grid order, giving an array that
        ' Assert.Equal compares item by item.
        Return Enumerable.Range(0, Screen.gvCapital.RowCount).Select(Function(Row) Screen.gvCapital.GetRowCellValue(Row, FieldName)).ToArray()
    End Function

    <Fact>
    Public Sub OpensOnTheRequestsWaitingForApproval()
        Dim Screen As UCRPIPAMWithdrawalProcess = OpenScreen()

        ' On opening, the screen loads batch "N/A" with status W, meaning requests that have not
        ' yet been batched or approved.
        Assert.Contains("v_sBatchID = N/A" & Environment.NewLine & "    v_sStatus = W", Server.Journal)
        Assert.Equal({"PS0001", "PS0002"}, Column(Screen, "qFundCode"))
        Assert.Equal({"Waiting Approval", "Waiting Approval"}, Column(Screen, "Status"))
        ' The button shows a count of 0 even though two waiting requests are listed.
        Assert.Equal("(0) Waiting For Approval", Screen.btnNotifApproval.Text)
        Assert.True(Screen.XtraTabPage5.PageVisible)
    End Sub

    <Fact>
    Public Sub ACustomerServiceUserSeesOnlyTheRequestTab()
        ' One row from GetDynamicData before opening is enough for the role query below to count
        ' as a match.
        WriteQueryRows(1)

        Dim Screen As UCRPIPAMWithdrawalProcess = OpenScreen()

        ' The role query names both the user and the CustomerServiceTeam role.
        Assert.Contains("U_ID = 'TESTER' and qRoleID = 'CustomerServiceTeam'", Server.Journal)
        Assert.True(Screen.XtraTabPage1.PageVisible)
        Assert.False(Screen.XtraTabPage5.PageVisible)
        Assert.False(Screen.XtraTabPage3.PageVisible)
        Assert.False(Screen.btnNotifApproval.Visible)
    End Sub

    <Fact>
    Public Sub RequestsTypedInAreSavedAndARepeatedFundIsCancelled()
        Server.WriteData("UtilityService", "GetDesc", "0")
        ' The upload replies true and reports one record done, which is the count that the final
        ' message shows.
        Server.WriteData("CapitalService", "UploadCYDATRAWithdrawal", "true")
        Server.WriteData("CapitalService", "UploadCYDATRAWithdrawal.doneNum", "1")
        Dim Screen As UCRPIPAMWithdrawalProcess = OpenScreen()
        ' The same fund is added twice with different remarks, each inside its own ModalAnswers so
        ' that any message is answered.
        For Each Remark As String In {"first", "again"}
            Using Answers As New ModalAnswers()
                Screen.cmbFundCode.SetMyValue("PS0003")
                Screen.rgType.SelectedIndex = 0
                Screen.txtRemark.Text = Remark
                Screen.btnToGrid.PerformClick()
            End Using
        Next
        ' New rows go below the two loaded ones, and the repeated fund is still added to the grid.
        Assert.Equal({"PS0001", "PS0002", "PS0003", "PS0003"}, Column(Screen, "qFundCode"))

        Dim Shown As List(Of String)
        ' Ok answers the warning about the cancelled request and Yes confirms the save, so
        ' Shown(0) is the warning and Shown(2) is the result.
        Using Answers As New ModalAnswers(Ok, Yes)
            Screen.btnSave.PerformClick()
            Shown = Answers.Text
        End Using

        Assert.Equal("Warning: System cancelled 1 requests." & vbCrLf & "User may continue to upload the others.", Shown(0))
        Assert.Contains("CapitalService UploadCYDATRAWithdrawal" & Environment.NewLine, Server.Journal)
        ' The first PS0003 request is sent as Pending, while the repeat is sent as "Cancelled
        ' (Same fund)", so both reach the server but only one counts.
        Assert.Contains("<Remark>first</Remark>" & Environment.NewLine & "    <Status>Pending</Status>", Server.Journal)
        Assert.Contains("<Remark>again</Remark>" & Environment.NewLine & "    <Status>Cancelled (Same fund)</Status>", Server.Journal)
        Assert.Equal("Saved: 1 record(s) saved.", Shown(2))
    End Sub

    <Fact>
    Public Sub APartialRequestMustLeaveFiftyThousandRinggitOfTheLastNav()
        ' One NAV row for PS0003: every String column is set to the fund code, every Date column
        ' to the day before the business date, every other column to 0, and then NAV to 100000.
        Dim Nav As New PelnoVik.RS_Accounting.DsProGenBo.LorvoVexNavTwrrHstDataTable
        Dim Row As DataRow = Nav.NewRow()
        For Each Field As DataColumn In Nav.Columns
            ' CObj is needed so the inner If has a common type (Object); a Date and an Integer
            ' have none.
            Row(Field) = If(Field.DataType Is GetType(String), "PS0003", If(Field.DataType Is GetType(Date), CObj(#3/14/2024#), 0))
        Next
        Row("NAV") = 100000
        Nav.Rows.Add(Row)
        Using Text As New StringWriter
            Nav.WriteXml(Text)
            Server.WriteData("AccountingService", "LoadNAVDatabyFundCodeValueDate", Text.ToString())
        End Using
        ' GetWeekDay answers the same day that the NAV row carries.
        Server.WriteData("UtilityService", "GetWeekDay", "2024-03-14")
        Server.WriteData("UtilityService", "GetDesc", "0")
        Dim Screen As UCRPIPAMWithdrawalProcess = OpenScreen()
        Screen.cmbFundCode.SetMyValue("PS0003")
        ' The fund was chosen while GetDesc answered "0"; from here on, GetDesc calls answer
        ' "4.5".
        Server.WriteData("UtilityService", "GetDesc", "4.5")
        Screen.rgType.SelectedIndex = 1
        ' Choosing the type makes the label show the last NAV of 100000.
        Assert.Equal("Last NAV (USD) : 100000", Screen.lcNAV.Text)

        ' 120000 is more than the NAV of 100000, which gives the first warning.
        Screen.txtAmount.EditValue = 120000
        Dim Shown As List(Of String)
        Using Answers As New ModalAnswers()
            Screen.btnToGrid.PerformClick()
            Shown = Answers.Text
        End Using
        ' 90000 is within the NAV but leaves only 10000, which gives the reserve warning.
        Screen.txtAmount.EditValue = 90000
        Using Answers As New ModalAnswers()
            Screen.btnToGrid.PerformClick()
            Shown.AddRange(Answers.Text)
        End Using
        Assert.Equal({"Warning: Amount must less or equal to Last Nav.", "Warning: PARTIAL withdrawal must reserve at least RM 50,000.00."}, Shown)
        ' Neither refused amount added a row.
        Assert.Equal(2, Screen.gvCapital.RowCount)

        ' 80000 leaves 20000 of the NAV and passes both checks with no message.
        Screen.txtAmount.EditValue = 80000
        Using Answers As New ModalAnswers()
            Screen.btnToGrid.PerformClick()
            ' The assertion sits inside the Using block so that it checks the messages before the
            ' answers are disposed.
            Assert.Empty(Answers.Text)
        End Using
        Assert.Equal({"PS0001", "PS0002", "PS0003"}, Column(Screen, "qFundCode"))
        Assert.Equal(80000D, CDec(Screen.gvCapital.GetRowCellValue(2, "Amount")))
    End Sub

    <Fact>
    Public Sub BatchUploadAddsTheWorkbooksRowsOnlyWhenNoRowIsBad()
        Dim FileName As String = Path.Combine(Server.DataFolder, "Requests.xlsx")
        Dim Book As Excel.Workbook = New Excel.Application().Workbooks.Add()
        Dim Sheet As Excel.Worksheet = Book.Sheets(1)
        Sheet.Name = "WITHDRAWAL"
        ' Four rows by five columns: a header and three requests. The lowercase "ps0003" and
        ' "partial" check that the values are upper-cased, and "HALF" is the bad type.
        Sheet.Range("A1").Resize(4, 5).Value = New Object(,) {
            {"FundCode", "RequestDate", "Amount", "Type", "Remark"},
            {"ps0003", "2024-03-14", 5000, "partial", "first"},
            {"PS0004", "2024-03-14", 7000, "FULL", ""},
            {"PS0005", "2024-03-14", 100, "HALF", ""}}
        Book.SaveAs(FileName)
        Book.Close()
        Dim Screen As UCRPIPAMWithdrawalProcess = OpenScreen()

        Dim Shown As List(Of String)
        Using Answers As New ModalAnswers(ModalAnswers.PickFile(FileName))
            Screen.btnBatchUpload.PerformClick()
            Shown = Answers.Text
        End Using

        ' "Row 4" counts the header, so the row is the sheet's own. One bad row rejects the whole
        ' file, and the grid keeps only its two loaded rows.
        Assert.Equal("Upload Failed: Invalid Type (FULL or PARTIAL) at Row 4 - HALF", Shown(1))
        Assert.Equal({"PS0001", "PS0002"}, Column(Screen, "qFundCode"))

        ' The bad cell is fixed and Close(True) saves the workbook before the second upload.
        Book = New Excel.Application().Workbooks.Open(FileName)
        Book.Sheets("WITHDRAWAL").Range("D4").Value = "FULL"
        Book.Close(True)
        Using Answers As New ModalAnswers(ModalAnswers.PickFile(FileName))
            Screen.btnBatchUpload.PerformClick()
        End Using

        ' All three sheet rows are now appended, in sheet order.
        Assert.Equal({"PS0001", "PS0002", "PS0003", "PS0004", "PS0005"}, Column(Screen, "qFundCode"))
        Assert.Equal("PARTIAL", Screen.gvCapital.GetRowCellValue(2, "Type"))
        Assert.Equal(5000D, CDec(Screen.gvCapital.GetRowCellValue(2, "Amount")))
        ' Uploaded rows arrive as Pending and already ticked.
        Assert.Equal("Pending", Screen.gvCapital.GetRowCellValue(3, "Status"))
        Assert.Equal(True, Screen.gvCapital.GetRowCellValue(3, "Select"))
    End Sub

    <Fact>
    Public Sub GenerateBatchUploadFormatWritesTheTemplate()
        Dim FileName As String = Path.Combine(Server.DataFolder, "Template.xls")
        Dim Screen As UCRPIPAMWithdrawalProcess = OpenScreen()

        Using Answers As New ModalAnswers(ModalAnswers.PickFile(FileName))
            Screen.btnGenFile.PerformClick()
        End Using

        Dim Reader As New Excel.Application
        Dim Sheet As Excel.Worksheet = Reader.Workbooks.Open(FileName).Sheets("WITHDRAWAL")
        ' The template's header row must match the column order that the upload reads.
        Assert.Equal({"FundCode", "RequestDate", "Amount", "Type", "Remark"}, {"A1", "B1", "C1", "D1", "E1"}.Select(Function(Cell) CStr(Sheet.Range(Cell).Value)))
        ' Row 2 holds a hint for the Type column rather than data.
        Assert.Equal("Full/Partial", Sheet.Range("D2").Value)
        Reader.Quit()
    End Sub

    <Fact>
    Public Sub TheApprovalTabApprovesOrRejectsTheTickedRequests()
        Dim Screen As UCRPIPAMWithdrawalProcess = OpenScreen()
        Using Answers As New ModalAnswers()
            ' Switching to the approval tab changes btnSave's caption to Approve.
            Screen.XtraTabControl1.SelectedTabPage = Screen.XtraTabPage5
        End Using
        Assert.Equal("Approve", Screen.btnSave.Text)
        ' Only T2 is ticked.
        Screen.gvCapital.SetRowCellValue(1, "Select", True)

        ' One Ok answers the confirmation and the other answers the result.
        Using Answers As New ModalAnswers(Ok, Ok)
            Screen.btnSave.PerformClick()
        End Using

        Assert.Contains("CapitalService WithdrawalRequestApproveReject", Server.Journal)
        Assert.Contains("<qTempTrnID>T2</qTempTrnID>", Server.Journal)
        ' Approval sends status P for the ticked request.
        Assert.Contains("v_sStatus = P", Server.Journal)

        Screen.gvCapital.SetRowCellValue(0, "Select", True)
        Dim Shown As List(Of String)
        Using Answers As New ModalAnswers(Ok, Ok)
            ' On this tab, btnRemove rejects: it asks for confirmation first and sends status C1.
            Screen.btnRemove.PerformClick()
            Shown = Answers.Text
        End Using

        Assert.Contains("v_sStatus = C1", Server.Journal)
        Assert.StartsWith("Are you sure to continue?: Are you sure to REJECT selected request?", Shown(0))
    End Sub

    <Fact>
    Public Sub AnEmptyReloadLeavesNoEarlierRequestsToApproveAgain()
        Dim Screen As UCRPIPAMWithdrawalProcess = OpenScreen()
        Using Answers As New ModalAnswers()
            Screen.XtraTabControl1.SelectedTabPage = Screen.XtraTabPage5
        End Using
        Screen.gvCapital.SetRowCellValue(0, "Select", True)
        ' The reply is replaced with an empty list, so the reload after this approval yields no
        ' rows.
        Server.WriteData("CapitalService", "GetCYDATRAWithdrawalByBatchIDNStatus", FormCYDATRAWithdrawalProcessTests.Withdrawals())
        Using Answers As New ModalAnswers(Ok, Ok)
            Screen.btnSave.PerformClick()
        End Using
        Assert.Equal(0, Screen.gvCapital.RowCount)

        ' A second approve on the empty grid must not resend T1, which was ticked before the
        ' reload.
        Using Answers As New ModalAnswers(Ok, Ok)
            Screen.btnSave.PerformClick()
        End Using
        Assert.DoesNotContain("<qTempTrnID>T1</qTempTrnID>", Server.Request("WithdrawalRequestApproveReject"))
    End Sub

    <Fact>
    Public Sub BatchConfirmationPutsTheTickedRequestsIntoTheNextBatch()
        ' A single request with status S, the status that the confirmation tab loads.
        Server.WriteData("CapitalService", "GetCYDATRAWithdrawalByBatchIDNStatus", FormCYDATRAWithdrawalProcessTests.Withdrawals(
            FormCYDATRAWithdrawalProcessTests.Withdrawal("T1", "PS0001", "PARTIAL", 10000, "S")))
        Dim Screen As UCRPIPAMWithdrawalProcess = OpenScreen()
        Using Answers As New ModalAnswers()
            Screen.XtraTabControl1.SelectedTabPage = Screen.XtraTabPage3
        End Using
        Using Answers As New ModalAnswers()
            Screen.btnLoadAllS.PerformClick()
        End Using
        Screen.gvCapital.SetRowCellValue(0, "Select", True)
        ' GetDesc now answers 7, and the batch confirmed is 8, one more.
        Server.WriteData("UtilityService", "GetDesc", "7")

        Dim Shown As List(Of String)
        Using Answers As New ModalAnswers()
            Screen.btnSave.PerformClick()
            Shown = Answers.Text
        End Using

        Assert.Contains("CapitalService CYDATRAWithdrawalBatchConfirmation", Server.Journal)
        Assert.Contains("v_sBatchID = 8", Server.Journal)
        Assert.Equal({"Done: Batch 8 confirmed."}, Shown)
        ' After confirming, the screen loads the batch it has just created.
        Assert.Contains("CapitalService GetCYDATRAWithdrawalByBatchID" & Environment.NewLine & "    (header) UserName = TESTER" & Environment.NewLine & "    v_sBatchID = 8", Server.Journal)
    End Sub

    <Fact>
    Public Sub RemoveDeletesTheTickedRequestsThatTheServerHolds()
        Server.WriteData("CapitalService", "DeleteCYDATRAWithdrawal", "true")
        Dim Screen As UCRPIPAMWithdrawalProcess = OpenScreen()
        Using Answers As New ModalAnswers()
            ' A PS0003 row is added on screen only, below T1 and T2.
            Screen.cmbFundCode.SetMyValue("PS0003")
            Screen.rgType.SelectedIndex = 0
            Screen.btnToGrid.PerformClick()
        End Using
        Screen.gvCapital.SetRowCellValue(0, "Select", False)
        ' Only T2 is ticked among the server's rows, so only T2 is sent for deletion.
        Screen.gvCapital.SetRowCellValue(1, "Select", True)

        Using Answers As New ModalAnswers(Yes)
            Screen.btnRemove.PerformClick()
        End Using

        Assert.Contains("CapitalService DeleteCYDATRAWithdrawal" & Environment.NewLine & "    (header) UserName = TESTER" & Environment.NewLine & "    v_sTempTrnID = T2", Server.Journal)
        Assert.DoesNotContain("v_sTempTrnID = T1", Server.Journal)
        ' Only PS0001 is left, so the PS0003 row added on screen also leaves the grid.
        Assert.Equal({"PS0001"}, Column(Screen, "qFundCode"))
    End Sub

    <Fact>
    Public Sub PrintWritesTheCompletedBatchWithItsRates()
        ' Two completed (status T) requests in batch 7, of 10000 and 20000, which make up F7's
        ' total of 30000.
        Server.WriteData("CapitalService", "GetCYDATRAWithdrawalByBatchIDNStatus", FormCYDATRAWithdrawalProcessTests.Withdrawals(
            FormCYDATRAWithdrawalProcessTests.Withdrawal("T1", "PS0001", "PARTIAL", 10000, "T", "7"),
            FormCYDATRAWithdrawalProcessTests.Withdrawal("T2", "PS0002", "PARTIAL", 20000, "T", "7")))
        Dim FileName As String = Path.Combine(Server.DataFolder, "Batch7.xls")
        Dim Screen As UCRPIPAMWithdrawalProcess = OpenScreen()
        Using Answers As New ModalAnswers()
            Screen.XtraTabControl1.SelectedTabPage = Screen.XtraTabPage4
        End Using
        Using Answers As New ModalAnswers()
            Screen.cmbPrintBatch.SetMyValue("7")
        End Using
        ' Picking batch 7 loads that batch with status T.
        Assert.Contains("v_sBatchID = 7" & Environment.NewLine & "    v_sStatus = T", Server.Journal)

        Using Answers As New ModalAnswers(ModalAnswers.PickFile(FileName))
            Screen.btnPrint.PerformClick()
        End Using

        Dim Reader As New Excel.Application
        ' B1 holds the batch, and B2 holds a date that is compared after formatting.
        Dim Sheet As Excel.Worksheet = Reader.Workbooks.Open(FileName).Sheets("WithdrawalProcess")
        Assert.Equal("7", CStr(Sheet.Range("B1").Value))
        Assert.Equal("20-Mar-2024", Format(Sheet.Range("B2").Value, "dd-MMM-yyyy"))
        Assert.Equal(30000.0, CDbl(Sheet.Range("F7").Value))
        ' net USD 29,700: counter rate 4.10, treasury 4.20, client 4.15; half the spread is income
        Assert.Equal(4.1, CDbl(Sheet.Range("C10").Value), 6)
        ' 29,700 × 4.20 = 124,740.
        Assert.Equal(124740.0, CDbl(Sheet.Range("D11").Value))
        ' (4.20 − 4.10) / 2 = 0.05, and 0.05 × 29,700 = 1,485.
        Assert.Equal(1485.0, CDbl(Sheet.Range("D12").Value), 6)
        ' 124,740 − 1,485 = 123,255, which is also 29,700 × 4.15.
        Assert.Equal(123255.0, CDbl(Sheet.Range("D13").Value))
        Reader.Quit()
    End Sub

    <Fact>
    Public Sub TheBatchFormOpensForTheBatchChosen()
        Dim Screen As UCRPIPAMWithdrawalProcess = OpenScreen()
        Dim Opened As New List(Of String)
        ' Records each form's title and visible tab captions, then closes the form so that the
        ' button's call can return.
        Dim Look As Action(Of Form) = Sub(Window)
                                          ' The narrowing assignment assumes that every window
                                          ' shown here is the batch form.
                                          Dim Form As FormCYDATRAWithdrawalProcess = Window
                                          Opened.Add(Form.DockPanel1.Text & ":" & String.Join(",", {Form.XtraTabPage1, Form.XtraTabPage2, Form.XtraTabPage3, Form.XtraTabPage4}.Where(Function(Page) Page.PageVisible).Select(Function(Page) Page.Text)))
                                          Window.Close()
                                      End Sub
        Using Answers As New ModalAnswers()
            Screen.XtraTabControl1.SelectedTabPage = Screen.XtraTabPage2
        End Using
        Using Answers As New ModalAnswers()
            Screen.cmbEnquiryBatch.SetMyValue("7")
        End Using

        Using Answers As New ModalAnswers(Look)
            Screen.btnFRXMYR.PerformClick()
        End Using
        ' The batch is picked again because the combo is empty after a form opens, as the last
        ' assertion checks.
        Using Answers As New ModalAnswers()
            Screen.cmbEnquiryBatch.SetMyValue("7")
        End Using
        Using Answers As New ModalAnswers(Look)
            Screen.btnChecker.PerformClick()
        End Using
        Using Answers As New ModalAnswers()
            Screen.XtraTabControl1.SelectedTabPage = Screen.XtraTabPage4
        End Using
        Using Answers As New ModalAnswers()
            Screen.cmbPrintBatch.SetMyValue("7")
        End Using
        Using Answers As New ModalAnswers(Look)
            Screen.btnEditUpdate.PerformClick()
        End Using

        ' The three buttons open the same form for batch 7, each with a different set of tabs
        ' visible.
        Assert.Equal({"Batch 7:Fees and Report,Upload Final Result", "Batch 7:Checker", "Batch 7:Edit Mode"}, Opened)
        Assert.Equal("", Screen.cmbEnquiryBatch.Text)
    End Sub

End Class
