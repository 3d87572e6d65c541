Imports System.IO
Imports ObreRo
Imports Xunit

''' <summary>
''' The form of one withdrawal batch, built as the withdrawal screen builds it: its fees generated,
''' its final figures computed from the rates and uploaded, its requests approved or rejected, its
''' payment details updated, its report written.
''' </summary>
Public Class FormCYDATRAWithdrawalProcessTests
    Implements IDisposable

    ''' <summary>
    ''' xUnit makes a new instance of the class for each test, so every test gets its own server,
    ''' framed by the constructor and Dispose.
    ''' </summary>
    Private ReadOnly Server As New TestServer
    ''' <summary>
    ''' Presses OK on one dialog. Tests pass it once for each dialog they expect.
    ''' </summary>
    Private Shared ReadOnly Ok As Action(Of Form) = ModalAnswers.Press(DialogResult.OK)

    ''' <summary>A row of TmpCYDATRAWithdrawalProcess as the back end holds it.</summary>
    Friend Shared Function Withdrawal(ByVal TempTrnID As String, ByVal FundCode As String, ByVal Type As String, ByVal Gross As Decimal, ByVal Status As String,
                                      Optional ByVal BatchID As String = "N/A", Optional ByVal MngFee As Decimal = 100, Optional ByVal PerformanceFee As Decimal = 50,
                                      Optional ByVal ProcessDate As String = "2024-03-14") As XElement
        ' NetProceed is derived as Gross − MngFee − PerformanceFee, so with the default fees 10000
        ' gives 9850. The cheque number is "CQ-" plus the transaction ID, e.g. CQ-T2, which the
        ' edit-mode test reads back.
        Return <TmpCYDATRAWithdrawalProcess>
                   <qTempTrnID><%= TempTrnID %></qTempTrnID><qBatchID><%= BatchID %></qBatchID><NotificationDate>2024-03-13T00:00:00</NotificationDate>
                   <ProcessDate><%= ProcessDate %>T00:00:00</ProcessDate><GenFeeDate>3000-01-01T00:00:00</GenFeeDate><qFundCode><%= FundCode %></qFundCode>
                   <SettCurr>USD</SettCurr><GrossProceed><%= Gross %></GrossProceed><NetProceed><%= Gross - MngFee - PerformanceFee %></NetProceed>
                   <ExpMngFee><%= MngFee %></ExpMngFee><MngFeeTax>0</MngFeeTax><ExpCustFee>0</ExpCustFee><CustFeeTax>0</CustFeeTax>
                   <ExpPerformanceFee><%= PerformanceFee %></ExpPerformanceFee><PerfFeeTax>0</PerfFeeTax><ExpBankCharges>0</ExpBankCharges>
                   <ExpMaintenanceFee>0</ExpMaintenanceFee><ExpWrapFee>0</ExpWrapFee><WrapFeeTax>0</WrapFeeTax><Type><%= Type %></Type><Status><%= Status %></Status>
                   <PayCurr>MYR</PayCurr><ExchgRateToMYR>4.2</ExchgRateToMYR><MiddleExchangeRate>4.15</MiddleExchangeRate><GrossAmountMYR>0</GrossAmountMYR>
                   <NetAmountMYR>0</NetAmountMYR><ExpBankChargesMYR>0</ExpBankChargesMYR><PaymentMode>Cash</PaymentMode><ChequeNo>CQ-<%= TempTrnID %></ChequeNo>
                   <ChequeDate>2024-03-20T00:00:00</ChequeDate><ReportDateOne>2024-03-21T00:00:00</ReportDateOne><ReportDateTwo>3000-01-01T00:00:00</ReportDateTwo>
                   <Remarks></Remarks><Inactive>false</Inactive><KeyInDate>2024-03-13T00:00:00</KeyInDate><KeyInBy>TESTER</KeyInBy>
                   <ProcessedDate>2024-03-14T00:00:00</ProcessedDate><ProcessedBy>TESTER</ProcessedBy><ApproveDate>2024-03-14T00:00:00</ApproveDate><ApprovedBy>TESTER</ApprovedBy>
                   <RequestApproveDate>2024-03-13T00:00:00</RequestApproveDate><RequestApprovedBy>TESTER</RequestApprovedBy><HandlingChargesMYR>0</HandlingChargesMYR><SSTAmountMYR>0</SSTAmountMYR>
               </TmpCYDATRAWithdrawalProcess>
    End Function

    Friend Shared Function Withdrawals(ByVal ParamArray Rows() As XElement) As String
        ' Wraps the rows under one DocumentElement root. Called with no rows, it yields an empty
        ' table, which is used to make a reload come back empty.
        Return New XElement("DocumentElement", Rows).ToString()
    End Function

    Public Sub New()
        ' Every test starts with business date 2024-03-15, the description "Pacific Fund", and
        ' batch 7. The batch holds two submitted (S) partial withdrawals, T1 and T2, with the
        ' default fees of 100 and 50. Tests that need other rows write them before or after
        ' opening the form.
        Server.WriteData("UtilityService", "GetBoBizDate", "2024-03-15")
        Server.WriteData("UtilityService", "GetDesc", "Pacific Fund")
        Server.WriteData("CapitalService", "GetCYDATRAWithdrawalByBatchID", Withdrawals(
            Withdrawal("T1", "PS0001", "PARTIAL", 10000, "S", "7"), Withdrawal("T2", "PS0002", "PARTIAL", 20000, "S", "7")))
        Server.Start()
        Server.SignIn()
    End Sub

    Public Sub Dispose() Implements IDisposable.Dispose
        ' The server is disposed inside an empty ModalAnswers scope, in the same way the form is
        ' shown inside one in OpenBatch.
        Using Answers As New ModalAnswers()
            Server.Dispose()
        End Using
    End Sub

    ''' <summary>The form of batch 7 in Mode, shown as the withdrawal screen shows it.</summary>
    Private Function OpenBatch(ByVal Mode As Integer) As FormCYDATRAWithdrawalProcess
        ' Declared outside the Using so the form outlives the scope; only its construction and
        ' Show run under ModalAnswers. Mode 1 shows the first tab page and not the second, mode 2
        ' shows the approval page, and mode 4 is the one used to edit payment details.
        Dim Form As FormCYDATRAWithdrawalProcess = Nothing
        Using Answers As New ModalAnswers()
            Form = New FormCYDATRAWithdrawalProcess("7", Mode)
            Form.Show()
        End Using
        Return Form
    End Function

    <Fact>
    Public Sub GenerateFeesSendsTheBatchAndShowsTheFeesGenerated()
        Dim Form As FormCYDATRAWithdrawalProcess = OpenBatch(1)
        Assert.Equal("Batch 7", Form.DockPanel1.Text)
        Assert.True(Form.XtraTabPage1.PageVisible)
        Assert.False(Form.XtraTabPage2.PageVisible)

        ' Rewritten after the form opens, so the reload after generation returns the new figures.
        ' T1 gets fees of 120 and 30, and T2 is now a FULL withdrawal with no fees, which brings
        ' the warning.
        Server.WriteData("CapitalService", "GetCYDATRAWithdrawalByBatchID", Withdrawals(
            Withdrawal("T1", "PS0001", "PARTIAL", 10000, "S", "7", 120, 30), Withdrawal("T2", "PS0002", "FULL", 20000, "S", "7", 0, 0)))
        Dim Shown As List(Of String)
        Using Answers As New ModalAnswers(Ok, Ok, Ok)
            Form.btnGenFee.PerformClick()
            Shown = Answers.Text
        End Using

        Assert.Contains("CapitalService GenWithdrawalFigure", Server.Journal)
        Assert.Contains("<qFundCode>PS0002</qFundCode>", Server.Journal)
        Assert.Contains("v_sBatchNum = 7", Server.Journal)
        Assert.Equal(120D, CDec(Form.gvCapital.GetRowCellValue(0, "ExpMngFee")))
        ' T1's gross after generation: 10000 − 120 − 30 = 9850.
        Assert.Equal(9850D, CDec(Form.gvCapital.GetRowCellValue(0, "GrossAmount")))
        ' a full withdrawal without fees is pointed out
        Assert.Equal({"Are you sure to continue?: Are you sure to generate Fee?", "Warning: Found full withdrawal funds with zero fees :" & vbCrLf & "PS0002,", "Done: Done!"}, Shown)
    End Sub

    <Fact>
    Public Sub NoFeesWhileTheEndOfDayOfTheSoldOffDateIsNotDone()
        ' The process date equals the 2024-03-15 business date, which meets the >= condition of
        ' the stop message.
        Server.WriteData("CapitalService", "GetCYDATRAWithdrawalByBatchID", Withdrawals(Withdrawal("T1", "PS0001", "PARTIAL", 10000, "S", "7", ProcessDate:="2024-03-15")))
        Dim Form As FormCYDATRAWithdrawalProcess = OpenBatch(1)
        ' GetDesc is switched to "False" only after the form has opened, so the opening still gets
        ' the description written in the constructor.
        Server.WriteData("UtilityService", "GetDesc", "False")

        Dim Shown As List(Of String)
        Using Answers As New ModalAnswers()
            Form.btnGenFee.PerformClick()
            Shown = Answers.Text
        End Using

        Assert.Equal({"Stop: Stock Sold Off Date >= Cycle 2 business date and End of Day not done yet."}, Shown)
        ' The stop comes first: no GenWithdrawalFigure call reaches the server.
        Assert.DoesNotContain("GenWithdrawalFigure", Server.Journal)
    End Sub

    <Fact>
    Public Sub TheUploadTabComputesTheFinalFiguresFromTheRatesAndUploadsThem()
        ' The upload tab loads rows by batch and status A. They are written here before the form
        ' opens: two partial withdrawals and one full, each with the default fees of 100 and 50.
        Server.WriteData("CapitalService", "GetCYDATRAWithdrawalByBatchIDNStatus", Withdrawals(
            Withdrawal("T1", "PS0001", "PARTIAL", 1000, "A", "7"), Withdrawal("T2", "PS0002", "PARTIAL", 2000, "A", "7"), Withdrawal("T3", "PS0003", "FULL", 3000, "A", "7")))
        ' the fund of the full withdrawal holds 500 + 200 on its 2-, 3- and 5- accounts
        Server.WriteData("RadarPortFolioService", "AccountMovement",
            <DocumentElement>
                <sp_AccountMovement><GLCode>PS0003201000</GLCode><EndBal>500</EndBal></sp_AccountMovement>
                <sp_AccountMovement><GLCode>PS0003310000</GLCode><EndBal>200</EndBal></sp_AccountMovement>
                <sp_AccountMovement><GLCode>PS0003410000</GLCode><EndBal>900</EndBal></sp_AccountMovement>
            </DocumentElement>.ToString())
        Dim Form As FormCYDATRAWithdrawalProcess = OpenBatch(1)
        ' The rates are set before the tab is selected. With a counter rate of 4.4 and a bank rate
        ' of 4.2, the form derives a client rate of 4.5.
        Form.ceCounterRate.EditValue = 4.4
        Form.ceBankRate.EditValue = 4.2
        Assert.Equal(4.5, CDbl(Form.ceClientRate.EditValue))

        Using Answers As New ModalAnswers()
            ' Selecting the third tab page loads the approved rows of batch 7 and fills the
            ' figures checked below.
            Form.XtraTabControl1.SelectedTabPage = Form.XtraTabPage3
        End Using

        Assert.Contains("v_sBatchID = 7" & Environment.NewLine & "    v_sStatus = A", Server.Journal)
        ' 33 USD and 5 MYR of charges over three rows, the last row taking what is left
        Assert.Equal({11D, 11D, 11D}, {0, 1, 2}.Select(Function(Row) CDec(Form.gvCapital.GetRowCellValue(Row, "ExpBankCharges"))))
        ' 5 MYR split three ways rounds to 1.67 for the first two rows, 3.34 in all, so the last
        ' row gets 5 − 3.34 = 1.66.
        Assert.Equal({1.67D, 1.67D, 1.66D}, {0, 1, 2}.Select(Function(Row) CDec(Form.gvCapital.GetRowCellValue(Row, "ExpBankChargesMYR"))))
        ' T1: 1000 gross − 100 − 50 fees − 11 bank charge = 839 USD.
        Assert.Equal(839D, CDec(Form.gvCapital.GetRowCellValue(0, "Amount")))
        ' 839 × client rate 4.5 = 3775.50, less the 1.67 MYR bank charge = 3773.83.
        Assert.Equal(3773.83D, CDec(Form.gvCapital.GetRowCellValue(0, "NetAmountMYR")))
        ' The full withdrawal's gross is not its requested 3000 but 700 from the fund's accounts;
        ' the 900 on PS0003410000 is not counted. Its amount of 689 is 700 less only its 11 bank
        ' charge.
        Assert.Equal(700D, CDec(Form.gvCapital.GetRowCellValue(2, "GrossAmount")))
        Assert.Equal(689D, CDec(Form.gvCapital.GetRowCellValue(2, "Amount")))
        ' Matches the 3,367 USD of amounts (839 + 1,839 + 689) times 0.3, the gap between the
        ' client rate of 4.5 and the bank rate of 4.2.
        Assert.Equal("1,010.10", Form.teFRXGain.Text)

        Dim Shown As List(Of String)
        Using Answers As New ModalAnswers(Ok, Ok, Ok)
            Form.btnUploadWithdrawal.PerformClick()
            Shown = Answers.Text
        End Using

        Assert.Contains("CapitalService UploadCYDATRAWithdrawalFinal", Server.Journal)
        ' The uploaded rows carry the computed MYR figure, and the call carries all three rates,
        ' two as entered and one as derived.
        Assert.Contains("<NetAmountMYR>3773.83</NetAmountMYR>", Server.Journal)
        Assert.Contains("v_sCYDATRARate = 4.4" & Environment.NewLine & "    v_sTreasuryRate = 4.2" & Environment.NewLine & "    v_sClientRate = 4.5", Server.Journal)
        Assert.Equal("Done: Done!", Shown.Last())
        ' A successful upload closes the form.
        Assert.True(Form.IsDisposed)
    End Sub

    <Fact>
    Public Sub APaymentNumberTypedInTheGridIsUploaded()
        Server.WriteData("CapitalService", "GetCYDATRAWithdrawalByBatchIDNStatus", Withdrawals(Withdrawal("T1", "PS0001", "PARTIAL", 1000, "A", "7")))
        Dim Form As FormCYDATRAWithdrawalProcess = OpenBatch(1)
        Using Answers As New ModalAnswers()
            Form.XtraTabControl1.SelectedTabPage = Form.XtraTabPage3
        End Using

        ' The cell is edited through the DataGridView inside gcCapital, with focus on the ChequeNo
        ' column of the only row.
        Dim Grid As DataGridView = Form.gcCapital.Controls.OfType(Of DataGridView)().First()
        Grid.CurrentCell = Grid(Grid.Columns("gvChequeNo").Index, 0)
        TypeInto(Grid, "CQ123")
        ' EndEdit commits the typed text to the row before the upload reads it.
        Grid.EndEdit()
        Using Answers As New ModalAnswers(Ok, Ok)
            Form.btnUploadWithdrawal.PerformClick()
        End Using

        Assert.Contains("<ChequeNo>CQ123</ChequeNo>", Server.Request("UploadCYDATRAWithdrawalFinal"))
    End Sub

    <Fact>
    Public Sub TheCheckerApprovesOrRejectsTheRequestsTicked()
        ' Mode 2 loads rows by batch and status; here they are two submitted requests.
        Server.WriteData("CapitalService", "GetCYDATRAWithdrawalByBatchIDNStatus", Withdrawals(
            Withdrawal("T1", "PS0001", "PARTIAL", 10000, "S", "7"), Withdrawal("T2", "PS0002", "PARTIAL", 20000, "S", "7")))
        Dim Form As FormCYDATRAWithdrawalProcess = OpenBatch(2)
        Assert.True(Form.XtraTabPage2.PageVisible)
        ' Only the second row is ticked, so the approval sends PS0002 with Select true and status
        ' A.
        Form.gvCapital.SetRowCellValue(1, "Select", True)

        Using Answers As New ModalAnswers(Ok, Ok, Ok)
            Form.btnApprove.PerformClick()
        End Using

        Assert.Contains("CapitalService WithdrawalApproveReject", Server.Journal)
        Assert.Contains("<qFundCode>PS0002</qFundCode>", Server.Journal)
        Assert.Contains("<Select>true</Select>", Server.Journal)
        Assert.Contains("v_sStatus = A", Server.Journal)

        ' The first row is ticked next for rejection, which is sent with status C.
        Form.gvCapital.SetRowCellValue(0, "Select", True)
        Dim Shown As List(Of String)
        Using Answers As New ModalAnswers(Ok, Ok, Ok)
            Form.btnReject.PerformClick()
            Shown = Answers.Text
        End Using

        Assert.Contains("v_sStatus = C", Server.Journal)
        ' a request of an earlier month needs its month-end fee generated again
        Assert.Contains("System found out ,PS0001 were last month request.", Shown(0))
    End Sub

    <Fact>
    Public Sub ARejectAfterTheLastRequestWasApprovedSendsNoneOfThem()
        Server.WriteData("CapitalService", "GetCYDATRAWithdrawalByBatchIDNStatus", Withdrawals(Withdrawal("T1", "PS0001", "PARTIAL", 10000, "S", "7")))
        Dim Form As FormCYDATRAWithdrawalProcess = OpenBatch(2)
        Form.gvCapital.SetRowCellValue(0, "Select", True)
        ' After the approval the server has no rows left for the batch, so the grid reloads empty
        ' and the earlier tick on T1 goes with it.
        Server.WriteData("CapitalService", "GetCYDATRAWithdrawalByBatchIDNStatus", Withdrawals())
        Using Answers As New ModalAnswers(Ok, Ok, Ok)
            Form.btnApprove.PerformClick()
        End Using
        Assert.Equal(0, Form.gvCapital.RowCount)

        Using Answers As New ModalAnswers(Ok, Ok, Ok)
            Form.btnReject.PerformClick()
        End Using
        ' The reject therefore sends no T1 row.
        Assert.DoesNotContain("<qTempTrnID>T1</qTempTrnID>", Server.Request("WithdrawalApproveReject"))
    End Sub

    <Fact>
    Public Sub EditModeUpdatesThePaymentDetailsTyped()
        Dim Form As FormCYDATRAWithdrawalProcess = OpenBatch(4)
        ' Mode 4 loads the batch written in the constructor, so T2's cheque number comes from the
        ' Withdrawal helper.
        Assert.Equal("CQ-T2", Form.gvCapital.GetRowCellValue(1, "ChequeNo"))
        Form.gvCapital.SetRowCellValue(1, "ChequeNo", "CQ-999")

        Dim Shown As List(Of String)
        Using Answers As New ModalAnswers()
            Form.btnUpdate.PerformClick()
            Shown = Answers.Text
        End Using

        Assert.Contains("CapitalService UpdateReportDate", Server.Journal)
        Assert.Contains("<ChequeNo>CQ-999</ChequeNo>", Server.Journal)
        ' Exactly one dialog appears: the update notice.
        Assert.Equal({"Done: Updated!"}, Shown)
    End Sub

    <Fact>
    Public Sub APaymentModePickedFromTheCellsListIsUpdated()
        Dim Form As FormCYDATRAWithdrawalProcess = OpenBatch(4)
        Dim Grid As DataGridView = Form.gcCapital.Controls.OfType(Of DataGridView)().First()
        ' Editing starts on the PaymentMode cell of row 0. BeginEdit(True) puts the lookup editor
        ' inside the grid's editing control.
        Grid.CurrentCell = Grid(Grid.Columns("gvPaymentMode").Index, 0)
        Grid.BeginEdit(True)
        Dim Editor As DevExpress.XtraEditors.LookUpEdit = Grid.EditingControl.Controls(0)

        ' the cell's lookup, made in code with no buttons set, opens its list by its drop-down button
        Editor.Controls.OfType(Of FlowLayoutPanel)().SelectMany(Function(Bar) Bar.Controls.OfType(Of Button)()).Single().PerformClick()
        Dim List As ListView = CType(CType(Editor.PopupWindow, ToolStripDropDown).Items(0), ToolStripControlHost).Control
        ' Item 3 of the list is Telegraphic transfers, as the final check confirms. The click aims
        ' 5 pixels in from its left edge, at its vertical middle.
        Dim Picked As Drawing.Rectangle = List.Items(3).Bounds
        ' Mono's list view takes the mouse in the control of its rows
        Dim Rows As Control = GetType(ListView).GetField("item_control", Reflection.BindingFlags.NonPublic Or Reflection.BindingFlags.Instance).GetValue(List)
        ClickAt(Rows, New Drawing.Point(Picked.Left + 5, Picked.Top + Picked.Height \ 2))
        Grid.EndEdit()
        Using Answers As New ModalAnswers()
            Form.btnUpdate.PerformClick()
        End Using

        Assert.Contains("<PaymentMode>Telegraphic transfers</PaymentMode>", Server.Request("UpdateReportDate"))
    End Sub

    <Fact>
    Public Sub PrintReportWritesTheBatchWithItsTotals()
        Dim Form As FormCYDATRAWithdrawalProcess = OpenBatch(1)
        ' PickFile feeds this path to the save dialog, so the report is written to the server's
        ' data folder.
        Dim FileName As String = Path.Combine(Server.DataFolder, "Batch7.xls")

        Using Answers As New ModalAnswers(ModalAnswers.PickFile(FileName))
            Form.btnReport.PerformClick()
        End Using

        Dim Excel As New Microsoft.Office.Interop.Excel.Application
        ' Excel opens the written file and reads its WithdrawalRequest sheet. The batch number is
        ' in B1, headers are on row 3, and data starts on row 4, so PS0002 is on row 5 and the
        ' totals are on row 7.
        Dim Sheet As Microsoft.Office.Interop.Excel.Worksheet = Excel.Workbooks.Open(FileName).Sheets("WithdrawalRequest")
        Assert.Equal("7", CStr(Sheet.Range("B1").Value))
        Assert.Equal("Request Amount (USD)", Sheet.Range("F3").Value)
        Assert.Equal("PS0002", Sheet.Range("A5").Value)
        Assert.Equal("Total :", Sheet.Range("B7").Value)
        ' The request total is 10000 + 20000 = 30000, and I7 totals the net proceeds 9850 + 19850
        ' = 29700.
        Assert.Equal(30000.0, CDbl(Sheet.Range("F7").Value))
        Assert.Equal(29700.0, CDbl(Sheet.Range("I7").Value))
        ' Quit ends the Excel instance the test started.
        Excel.Quit()
    End Sub

End Class
