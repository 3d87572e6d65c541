Imports System.IO
Imports ObreRo
Imports PelnoVik.RS_QUAMEFEN
Imports Xunit
Imports Excel = Microsoft.Office.Interop.Excel

''' <summary>
''' The agent payment file screen: the agent payments not yet filed, put into the next batch; the
''' bank's payment file of a batch written and its rows marked; a batch or an upload date reloaded.
''' </summary>
Public Class UCRAAgentPaymentFileTests
    Implements IDisposable

    ''' <summary>
    ''' One server per test instance. The constructor below fills it and starts it before each test.
    ''' </summary>
    Private ReadOnly Server As New TestServer
    ''' <summary>
    ''' Press returns a lambda that only sets DialogResult, so one instance can answer any number of
    ''' windows.
    ''' </summary>
    Private Shared ReadOnly Ok As Action(Of Form) = ModalAnswers.Press(DialogResult.OK)
    Private Shared ReadOnly Yes As Action(Of Form) = ModalAnswers.Press(DialogResult.Yes)

    ''' <summary>
    ''' The server reads its data files at each request, so tests override answers here after Start.
    ''' </summary>
    Public Sub New()
        Server.WritePermission("UCRAAgentPaymentFile")
        ' The business date becomes the default upload date that Load sends when no batch is
        ' chosen.
        Server.WriteData("UtilityService", "GetBoBizDate", "2024-03-15")
        Server.WriteRows("QUAMEFENService", "GetAgentPaymentTranNotGeneratedFile", New DsProAgyBo._AgentPaymentTrnDataTable,
            "qAgentCode=AG01;Currency=MYR;NetAmount=1200.50;qTranID=TR1;VoucherNo=V1",
            "qAgentCode=AG01;Currency=MYR;NetAmount=300;qTranID=TR2;VoucherNo=V2")
        ' The agent's bank account is looked up for the beneficiary name and bank code. GetDesc
        ' then supplies the BIC shown in the grid.
        Server.WriteRows("QUAMEFENService", "GetAgentData", New DsProAgyBo._AgentCalsavoDataTable, "qAgentCode=AG01;ICNumber=800101-14-5555;BankAccount1=5140001234")
        Server.WriteRows("CALSAVOAccountingService", "GetDataByBankAcc", New PelnoVik.RS_CALSAVOAccounting.dsCALSAVOAccounting.aaDORDAVIOBankAccountCalsavoSqlDataTable,
            "qCPCode=RHB;BankAccName=Ali bin Abu")
        Server.WriteData("UtilityService", "GetDesc", "RHBBMYKL")
        ' Both rows of batch 7 have Status W. Generate is expected to send them back with T.
        Server.WriteRows("QUAMEFENService", "GetFPaymentFileByBatchID", New DsProAgyBo.LorvoVexPaymentSettlementTrnDataTable,
            "qPaymentID=P1;qFundCode=AG01;qBatchID=7;qTranID=TR1;Amount=1200.50;Status=W", "qPaymentID=P2;qFundCode=AG01;qBatchID=7;qTranID=TR2;Amount=300;Status=W")
        Server.Start()
    End Sub

    Public Sub Dispose() Implements IDisposable.Dispose
        Server.Dispose()
    End Sub

    Private Function OpenScreen() As UCRAAgentPaymentFile
        Return Server.OpenScreen("UCRAAgentPaymentFile")
    End Function

    ''' <summary>
    ''' Reads one field from every grid row, in the view's order.
    ''' </summary>
    Private Shared Function Column(ByVal Screen As UCRAAgentPaymentFile, ByVal FieldName As String) As Object()
        Return Enumerable.Range(0, Screen.gvAgentPaymentFile.RowCount).Select(Function(Row) Screen.gvAgentPaymentFile.GetRowCellValue(Row, FieldName)).ToArray()
    End Function

    <Fact>
    Public Sub OpensOnThePaymentsNotFiledWithTheAgentsBank()
        Dim Screen As UCRAAgentPaymentFile = OpenScreen()

        ' "%%" is sent as the agent filter when the screen opens.
        Assert.Contains("v_sAgentCode = %%", Server.Request("GetAgentPaymentTranNotGeneratedFile"))
        ' The service's qTranID values appear in the grid under qTrnCode.
        Assert.Equal({"TR1", "TR2"}, Column(Screen, "qTrnCode"))
        Assert.Equal(1200.5D, CDec(Screen.gvAgentPaymentFile.GetRowCellValue(0, "Amount")))
        Assert.Equal("Ali bin Abu", Screen.gvAgentPaymentFile.GetRowCellValue(0, "BeneficiaryName"))
        Assert.Equal("RHBBMYKL", Screen.gvAgentPaymentFile.GetRowCellValue(0, "BICCode"))
        Assert.Equal("30", Screen.gvAgentPaymentFile.GetRowCellValue(1, "PaymentType"))
    End Sub

    <Fact>
    Public Sub BatchPutsThePaymentsIntoTheNextBatch()
        Dim Screen As UCRAAgentPaymentFile = OpenScreen()
        ' GetDesc now answers "6", and the batch shown is 7. The next batch number is the answer
        ' plus one.
        Server.WriteData("UtilityService", "GetDesc", "6")
        Server.WriteData("QUAMEFENService", "UploadAgentPaymentFileBatch", "true")

        ' Yes answers the confirmation and Ok the result box. Text lists each window as "caption:
        ' message".
        Using Answers As New ModalAnswers(Yes, Ok)
            Screen.btnBatchUpload.PerformClick()
            Assert.Equal({"Are you sure?: Are you sure to batch all to batch 7", "Saved: Batch 7 done!"}, Answers.Text)
        End Using

        Dim Sent As String = Server.Request("UploadAgentPaymentFileBatch")
        Assert.Contains("v_sqBatchID = 7", Sent)
        ' The uploaded table carries the second row too, so every payment is sent, not just the
        ' first.
        Assert.Contains("<qTrnCode>TR2</qTrnCode>", Sent)
    End Sub

    <Fact>
    Public Sub ABatchTheServerRefusesIsReportedFailedOnly()
        Dim Screen As UCRAAgentPaymentFile = OpenScreen()
        Server.WriteData("UtilityService", "GetDesc", "6")
        Server.WriteData("QUAMEFENService", "UploadAgentPaymentFileBatch", "false")

        ' The third Ok is never used. Text shows only two windows, so no success box follows the
        ' failure.
        Using Answers As New ModalAnswers(Yes, Ok, Ok)
            Screen.btnBatchUpload.PerformClick()
            Assert.Equal({"Are you sure?: Are you sure to batch all to batch 7", "Error: Batch 7 failed."}, Answers.Text)
        End Using
    End Sub

    <Fact>
    Public Sub GenerateWritesTheBanksFileOfTheBatchAndMarksItsRows()
        ' the header and detail queries of the setting; both find this row
        Server.WriteRows("RadarReportService", "GetProcSetting", New PelnoVik.RS_RadarReport.dsClReportWizard.aaDORDAVIORptUserRptProcSettingDataTable,
            "vaExternalLink=select * from PaymentFile where qBatchID = '@qBatchID' and Bank = '@qCPCode';TemplatePath=Payments")
        ' Nineteen text columns, C0 to C18. The export reads values by position, such as the
        ' amount and the two dates.
        Dim Rows As New DataTable("sp_DynamicSQL")
        For i As Integer = 0 To 18
            Rows.Columns.Add("C" & i)
        Next
        Rows.Rows.Add("01", "AG01", "1200.50", "", "", "", "", "", "", "", "", "", "", "", "", "", "", "2024-03-15", "2024-03-18")
        Using Text As New StringWriter
            Rows.WriteXml(Text, XmlWriteMode.WriteSchema)
            Server.WriteData("UtilityService", "GetDynamicData", Text.ToString())
        End Using
        ' Placed in the data folder, so Dispose deletes the exported file.
        Dim FileName As String = Path.Combine(Server.DataFolder, "Batch7.xls")
        Dim Screen As UCRAAgentPaymentFile = OpenScreen()
        Screen.XtraTabControl1.SelectedTabPage = Screen.XtraTabPage2

        ' With no batch chosen, one untitled message appears and no dynamic query is sent.
        Using Answers As New ModalAnswers(Ok)
            Screen.btnGenerate.PerformClick()
            Assert.Equal({": Please Select the Batch ID."}, Answers.Text)
        End Using
        Assert.DoesNotContain("GetDynamicData", Server.Journal)

        Screen.cmbBatchID.SetMyValue("7")
        ' PickFile types the path into the save dialog and presses Save. Text(1) is the message
        ' box that follows the dialog's own caption.
        Using Answers As New ModalAnswers(ModalAnswers.PickFile(FileName), Ok)
            Screen.btnGenerate.PerformClick()
            ' The expected name joins the amount, the last column's date written day-month-year,
            ' and the batch padded to three digits, "007".
            Assert.Equal(": (EPAY_1200.50_18032024_007) exported successfully to Payments", Answers.Text(1))
        End Using

        Assert.Contains("qBatchID = '7' and Bank = '@qCPCode'", Server.Journal)
        Assert.Contains("qBatchID = '@qBatchID' and Bank = 'SmartRHB'", Server.Journal)
        Dim Reader As New Excel.Application
        ' F1 holds the C17 date as ddMMyyyy, and G1 holds the batch as a number. Quit is not
        ' reached if an assertion fails first.
        Dim Sheet As Excel.Worksheet = Reader.Workbooks.Open(FileName).Sheets("Sheet1")
        Assert.Equal("15032024", CStr(Sheet.Range("F1").Value))
        Assert.Equal(7.0, CDbl(Sheet.Range("G1").Value))
        Assert.Equal("AG01", CStr(Sheet.Range("B2").Value))
        Reader.Quit()
        ' The rows are marked with Status T, and no W is left in what is sent.
        Dim Marked As String = Server.Request("UpdatePaymentFile")
        Assert.Contains("<qTranID>TR2</qTranID>", Marked)
        Assert.DoesNotContain("<Status>W</Status>", Marked)
        Assert.Contains("<Status>T</Status>", Marked)
    End Sub

    <Fact>
    Public Sub LoadShowsTheBatchChosenOrElseTheUploadDate()
        Server.WriteRows("QUAMEFENService", "GetFPaymentFileByUploadDate", New DsProAgyBo.LorvoVexPaymentSettlementTrnDataTable, "qPaymentID=P9;qFundCode=AG02;qTranID=TR9;Amount=10;Status=W")
        Dim Screen As UCRAAgentPaymentFile = OpenScreen()
        Screen.XtraTabControl1.SelectedTabPage = Screen.XtraTabPage2

        ' With no batch chosen, Load queries by upload date, which is the business date at
        ' midnight.
        Screen.btnLoad.PerformClick()
        Assert.Contains("v_sUploadDate = 2024-03-15T00:00:00", Server.Request("GetFPaymentFileByUploadDate"))
        Assert.Equal({"TR9"}, Column(Screen, "qTrnCode"))

        ' Once a batch is chosen, Load queries by batch ID instead, and the loaded rows come back
        ' ticked in Select.
        Screen.cmbBatchID.SetMyValue("7")
        Screen.btnLoad.PerformClick()
        Assert.Contains("v_sqBatchID = 7", Server.Request("GetFPaymentFileByBatchID"))
        Assert.Equal({"TR1", "TR2"}, Column(Screen, "qTrnCode"))
        Assert.Equal(True, Screen.gvAgentPaymentFile.GetRowCellValue(1, "Select"))
    End Sub

End Class
