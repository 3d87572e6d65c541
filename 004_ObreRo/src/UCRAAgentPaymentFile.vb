Imports DevExpress.XtraEditors
Imports DevExpress.XtraEditors.Controls
Imports DevExpress.XtraSplashScreen
Imports Microsoft.Practices.EnterpriseLibrary.ExceptionHandling
Imports System.Data.SqlClient
Imports DevExpress.XtraReports
Imports DevExpress.XtraReports.UI
Imports DevExpress.XtraPrinting
Imports System.IO.Compression
Imports System.Drawing.Color
Imports DevExpress.Office.Utils
Imports DevExpress.Office
Imports Microsoft.VisualBasic.FileIO
Imports DevExpress.XtraPrinting.BarCode
Imports DevExpress.XtraGrid.Views.Grid
Imports Excel = Microsoft.Office.Interop.Excel

''' <summary>
''' Turns pending agent commission payments into numbered batches, then exports a chosen batch as an
''' Excel payment file. LoadGrid fills the shared dtPayment table and binds it to the grid. Mode 1
''' loads transactions with no file yet, each set to status W and payment type 30; mode 2 loads rows
''' already stored for a batch or an upload date. btnBatchUpload sends the table to the service
''' under the next batch number and then reloads the pending list. btnGenerate runs two configured
''' queries for the chosen batch and bank, writes a header row and detail rows into a new workbook,
''' saves it, and sets the batch's stored rows to T, which removes that batch from the batch lookup.
''' dtPayment is replaced on every load, so the select-all boxes and the upload act on whatever
''' LoadGrid built last.
''' </summary>
Public Class UCRAAgentPaymentFile

    ''' <summary>
    ''' The business date is read once, when the control is created. It seeds the hidden upload date
    ''' editor, the UploadDate of mode 1 rows and the PaymentDate of mode 2 rows, and it is not read
    ''' again while the control stays open.
    ''' </summary>
    Dim dtBizDate As DateTime = PelnoVik.FendarenServices.UtilityService.GetBoBizDate(0, 0)
    ''' <summary>
    ''' This is the grid's backing table. CreateTemporaryTable replaces it with a new instance on
    ''' every load, so a reference kept from an earlier load will not see later rows.
    ''' </summary>
    Dim dtPayment As New DataTable
    ''' <summary>
    ''' This is the lookup editor for the PaymentType column. The constructor fills it with code and
    ''' name pairs.
    ''' </summary>
    Dim riPaymentMode As New RepositoryItemLookUpEdit

    ''' <summary>
    ''' Only PaymentType cells get riPaymentMode. The row therefore stores the two-digit code, for
    ''' example "30", while the grid shows its name, "IBG". All other columns keep their default
    ''' editors.
    ''' </summary>
    Private Sub gvAgentPaymentFile_CustomRowCellEdit(sender As Object, e As CustomRowCellEditEventArgs) Handles gvAgentPaymentFile.CustomRowCellEdit
        Try
            If e.Column.FieldName = "PaymentType" Then
                e.RepositoryItem = riPaymentMode
            End If
        Catch ex As Exception
            If ExceptionPolicy.HandleException(ex, "PresentationPolicy") Then Throw
        End Try
    End Sub

    Public Sub New()

        ' This call is required by the designer.
        InitializeComponent()

        ' Add any initialization after the InitializeComponent() call.
        ApplyUIText()
        ' This local table is separate from the dtPayment field, despite the same name. It only
        ' feeds the lookup editor and is never bound to the grid.
        Dim dtPayment = New DataTable
        Dim dcPaymentMode = New DataColumn("PaymentMode", GetType(System.String))
        Dim dcPaymentModeNo = New DataColumn("PaymentModeNo", GetType(System.String))
        dtPayment.Columns.Add(dcPaymentMode)
        dtPayment.Columns.Add(dcPaymentModeNo)

        ' Five fixed modes are added. Their codes are the values LoadGrid writes to PaymentType;
        ' for example, mode 1 rows default to "30", which displays as IBG.
        Dim newRow1 As DataRow = dtPayment.NewRow()
        newRow1("PaymentMode") = "N/A"
        newRow1("PaymentModeNo") = "00"
        dtPayment.Rows.Add(newRow1)

        Dim newRow2 As DataRow = dtPayment.NewRow()
        newRow2("PaymentMode") = "IBG"
        newRow2("PaymentModeNo") = "30"
        dtPayment.Rows.Add(newRow2)

        Dim newRow3 As DataRow = dtPayment.NewRow()
        newRow3("PaymentMode") = "Auto Credit"
        newRow3("PaymentModeNo") = "10"
        dtPayment.Rows.Add(newRow3)

        Dim newRow4 As DataRow = dtPayment.NewRow()
        newRow4("PaymentMode") = "Rentas"
        newRow4("PaymentModeNo") = "20"
        dtPayment.Rows.Add(newRow4)

        Dim newRow5 As DataRow = dtPayment.NewRow()
        newRow5("PaymentMode") = "Cheque/MegaPay"
        newRow5("PaymentModeNo") = "40"
        dtPayment.Rows.Add(newRow5)

        ' ValueMember is set to the code and DisplayMember to the name, so cells keep codes and
        ' show names.
        riPaymentMode.DataSource = dtPayment
        riPaymentMode.DisplayMember = "PaymentMode"
        riPaymentMode.ValueMember = "PaymentModeNo"
    End Sub

    ''' <summary>
    ''' No batch is chosen at start, so Load (mode 2) searches by upload date until a batch is
    ''' picked. The bank defaults to SmartRHB, which btnGenerate puts into the header query.
    ''' </summary>
    Private Sub ApplyUIText()
        btnRefresh.Text = MYLanguage.Btn_Refresh
        btnBatchUpload.Text = "Batch and Upload"
        btnLoad.Text = MYLanguage.Btn_Load
        btnGenerate.Text = MYLanguage.Btn_Generate
        cmbBatchID.SetMyValue("")

        cmbBankAcc.SetMyValue("SmartRHB")
    End Sub

    ''' <summary>
    ''' The order matters. The table must exist before any handler reads dtPayment, and the date
    ''' editor must hold the business date before LoadGrid(2) can read it.
    ''' </summary>
    Private Sub UCRAAgentPaymentFile_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        CreateTemporaryTable()
        deUploadDate.DateTime = dtBizDate

        ' The date editor is hidden, but LoadGrid(2) still reads deUploadDate.DateTime whenever no
        ' batch is chosen. That search therefore uses the business date set just above.
        deUploadDate.Visible = False
        lblPlacementDate.Visible = False

        XtraTabControl1.SelectedTabPage = XtraTabPage1

        LoadGrid(1)
    End Sub

    ''' <summary>
    ''' Finds the combo by its Name, or by Properties.Name when Name is empty, compared in upper
    ''' case. Only CMBBATCHID loads data, through the AGENTSDF quick load with v_sKey as the filter
    ''' text; any other name does nothing.
    ''' </summary>
    Private Sub LoadCMB(ByVal v_ObjCmb As Object, Optional ByVal v_sKey As String = Nothing)
        Try
            Dim v_sCmbName As String
            v_sCmbName = v_ObjCmb.name
            If Len(v_sCmbName) = 0 Then v_sCmbName = v_ObjCmb.properties.name

            Select Case UCase(v_sCmbName)
                Case "CMBBATCHID"
                    QuickCMBLoad("AGENTSDF", v_ObjCmb, v_sKey, Nothing, Nothing, Nothing, Nothing, 0, 0)
            End Select
        Catch ex As Exception
            If ExceptionPolicy.HandleException(ex, "PresentationPolicy") Then Throw
        End Try
    End Sub

    ''' <summary>
    ''' sender is late-bound. The Delete button does nothing. Ellipsis and every other button kind
    ''' reload the list and open the popup.
    ''' </summary>
    Private Sub cmbControl_ButtonPressed(sender As Object, e As ButtonPressedEventArgs)
        Try
            If e.Button.Kind = ButtonPredefines.Ellipsis Then
                LoadCMB(sender)
                sender.ShowPopup()
            ElseIf e.Button.Kind = ButtonPredefines.Delete Then
            Else
                LoadCMB(sender)
                sender.ShowPopup()
            End If
        Catch ex As Exception
            If ExceptionPolicy.HandleException(ex, "PresentationPolicy") Then Throw
        End Try
    End Sub

    ''' <summary>
    ''' The list reloads only when some text has been typed. That text becomes the key passed to
    ''' LoadCMB, which filters the list.
    ''' </summary>
    Private Sub CmbControl_ProcessNewValue(sender As Object, e As ProcessNewValueEventArgs)
        Try
            If sender.Text <> Nothing Then
                LoadCMB(sender, sender.text)
                sender.ShowPopup()
            End If
        Catch ex As Exception
            If ExceptionPolicy.HandleException(ex, "PresentationPolicy") Then Throw
        End Try
    End Sub

    ''' <summary>
    ''' Builds the grid schema. LoadGrid and the select-all handlers address columns by these names,
    ''' and Select is the tick column they toggle.
    ''' </summary>
    Private Sub CreateTemporaryTable()
        Try
            dtPayment = New DataTable
            dtPayment.TableName = "dtPayment"

            dtPayment.Columns.Add("Select", GetType(System.Boolean))
            dtPayment.Columns.Add("qAgentCode", GetType(System.String))
            dtPayment.Columns.Add("BeneficiaryID", GetType(System.String))
            dtPayment.Columns.Add("qCPCode", GetType(System.String))
            dtPayment.Columns.Add("BeneficiaryName", GetType(System.String))
            dtPayment.Columns.Add("BeneficiaryBankAcc", GetType(System.String))
            dtPayment.Columns.Add("BICCode", GetType(System.String))
            dtPayment.Columns.Add("qCurrencyCode", GetType(System.String))
            dtPayment.Columns.Add("Amount", GetType(System.Decimal))
            dtPayment.Columns.Add("PaymentType", GetType(System.String))
            dtPayment.Columns.Add("PaymentNo", GetType(System.String))
            dtPayment.Columns.Add("Status", GetType(System.String))
            dtPayment.Columns.Add("UploadDate", GetType(System.DateTime))
            dtPayment.Columns.Add("PaymentDate", GetType(System.DateTime))
            dtPayment.Columns.Add("qTrnCode", GetType(System.String))
            dtPayment.Columns.Add("VoucherNo", GetType(System.String))

        Catch ex As Exception
            If ExceptionPolicy.HandleException(ex, "PresentationPolicy") Then Throw
        End Try
    End Sub

    ''' <summary>
    ''' v_Mode 1 lists transactions that have no file yet. Any other value lists payment-file rows
    ''' already stored, by batch or by upload date.
    ''' </summary>
    Public Sub LoadGrid(ByVal v_Mode As Integer)
        Try
            ShowWaitForm(True)
            ' The grid is unbound before the table is replaced. DataSource is set again only when
            ' rows are found, so an empty result leaves the grid blank.
            gcAgentPaymentFile.DataSource = Nothing
            CreateTemporaryTable()

            If v_Mode = 1 Then
                Dim dt As PelnoVik.rs_quamefen.dsproagybo._AgentPaymentTrnDataTable = PelnoVik.FendarenServices.QUAMEFENService.GetAgentPaymentTranNotGeneratedFile("%%")
                If dt.Rows.Count > 0 Then
                    For i As Integer = 0 To dt.Rows.Count - 1
                        Dim newRow1 As DataRow = dtPayment.NewRow()

                        ' Agent master data is fetched for each transaction. An agent code with no
                        ' master row makes dtAgent(0) throw; the Catch then ends the whole load
                        ' and closes the wait form.
                        Dim dtAgent As PelnoVik.rs_quamefen.dsproagybo._AgentCalsavoDataTable = PelnoVik.FendarenServices.QUAMEFENService.GetAgentData(dt(i).qAgentCode)
                        newRow1(dtPayment.Columns.Item("Select")) = False
                        newRow1(dtPayment.Columns.Item("qAgentCode")) = dt(i).qAgentCode
                        newRow1(dtPayment.Columns.Item("BeneficiaryID")) = dtAgent(0).ICNumber
                        ' These fields stay blank unless the bank-account lookup below finds a
                        ' match.
                        newRow1(dtPayment.Columns.Item("qCPCode")) = ""
                        newRow1(dtPayment.Columns.Item("BeneficiaryName")) = ""
                        newRow1(dtPayment.Columns.Item("BeneficiaryBankAcc")) = dtAgent(0).BankAccount1
                        newRow1(dtPayment.Columns.Item("BICCode")) = ""
                        newRow1(dtPayment.Columns.Item("qCurrencyCode")) = dt(i).Currency
                        newRow1(dtPayment.Columns.Item("Amount")) = dt(i).NetAmount
                        ' New rows default to code 30, which displays as IBG. The user can change
                        ' it in the grid through riPaymentMode.
                        newRow1(dtPayment.Columns.Item("PaymentType")) = "30" 'DefaultPaymentMode for Agent Commission
                        newRow1(dtPayment.Columns.Item("PaymentNo")) = ""
                        newRow1(dtPayment.Columns.Item("UploadDate")) = dtBizDate
                        ' Mode 1 rows get 1 January 3000 as PaymentDate. Mode 2 rows get the
                        ' business date instead.
                        newRow1(dtPayment.Columns.Item("PaymentDate")) = CDate("1-1-3000")
                        ' Status W marks a row that is not yet in a file. btnGenerate later sets
                        ' the stored rows of a batch to T.
                        newRow1(dtPayment.Columns.Item("Status")) = "W"
                        newRow1(dtPayment.Columns.Item("qTrnCode")) = dt(i).qTranID
                        newRow1(dtPayment.Columns.Item("VoucherNo")) = dt(i).VoucherNo

                        ' The agent's account number resolves the counterparty code and the
                        ' account name. The BIC is then read from the counterparty table by that
                        ' qCPCode. With no match, the three fields stay blank.
                        Dim dtBno As PelnoVik.RS_CALSAVOAccounting.dsCALSAVOAccounting.aaDORDAVIOBankAccountCalsavoSqlDataTable = PelnoVik.FendarenServices.CALSAVOAccoutingService.GetDataByBankAcc(dtAgent(0).BankAccount1)
                        If dtBno.Rows.Count > 0 Then
                            newRow1(dtPayment.Columns.Item("qCPCode")) = dtBno(0).qCPCode
                            newRow1(dtPayment.Columns.Item("BeneficiaryName")) = dtBno(0).BankAccName
                            newRow1(dtPayment.Columns.Item("BICCode")) = PelnoVik.FendarenServices.UtilityService.GetDesc("BICCode", "aaDORDAVIOCounterPartyCalsavo", "qCPCode", dtBno(0).qCPCode, "")
                        End If

                        dtPayment.Rows.Add(newRow1)
                    Next
                    gcAgentPaymentFile.DataSource = Me.dtPayment
                    gvAgentPaymentFile.BestFitColumns()
                End If
            Else
                ' In mode 2, a chosen batch takes precedence over the upload date.
                Dim dtAgent As PelnoVik.rs_quamefen.dsproagybo.LorvoVexPaymentSettlementTrnDataTable
                If cmbBatchID.Text = "" Then
                    dtAgent = PelnoVik.FendarenServices.QUAMEFENService.GetFPaymentFileByUploadDate(Me.deUploadDate.DateTime)
                Else
                    dtAgent = PelnoVik.FendarenServices.QUAMEFENService.GetFPaymentFileByBatchID(Me.cmbBatchID.Text)
                End If


                If dtAgent.Rows.Count > 0 Then
                    For i As Integer = 0 To dtAgent.Rows.Count - 1
                        Dim newRow1 As DataRow = dtPayment.NewRow()


                        ' Stored rows load already ticked. The stored qFundCode fills the
                        ' qAgentCode column, and VoucherNo is left unset, so it stays DBNull.
                        newRow1(dtPayment.Columns.Item("Select")) = True
                        newRow1(dtPayment.Columns.Item("qAgentCode")) = dtAgent(i).qFundCode
                        newRow1(dtPayment.Columns.Item("BeneficiaryID")) = dtAgent(i).BeneficiaryID
                        newRow1(dtPayment.Columns.Item("qCPCode")) = dtAgent(i).qCPCode
                        newRow1(dtPayment.Columns.Item("BeneficiaryName")) = dtAgent(i).BeneficiaryName
                        newRow1(dtPayment.Columns.Item("BeneficiaryBankAcc")) = dtAgent(i).BeneficiaryBankAcc
                        newRow1(dtPayment.Columns.Item("BICCode")) = dtAgent(i).BICCode
                        newRow1(dtPayment.Columns.Item("qCurrencyCode")) = dtAgent(i).qCurrencyCode
                        newRow1(dtPayment.Columns.Item("Amount")) = dtAgent(i).Amount
                        newRow1(dtPayment.Columns.Item("PaymentType")) = dtAgent(i).PaymentType
                        newRow1(dtPayment.Columns.Item("PaymentNo")) = dtAgent(i).PaymentNo
                        newRow1(dtPayment.Columns.Item("UploadDate")) = dtAgent(i).UploadDate
                        ' PaymentDate shows the current business date, not a value read from the
                        ' stored row.
                        newRow1(dtPayment.Columns.Item("PaymentDate")) = dtBizDate
                        newRow1(dtPayment.Columns.Item("Status")) = dtAgent(i).Status
                        newRow1(dtPayment.Columns.Item("qTrnCode")) = dtAgent(i).qTranID

                        dtPayment.Rows.Add(newRow1)
                    Next
                    gcAgentPaymentFile.DataSource = Me.dtPayment
                    gvAgentPaymentFile.BestFitColumns()
                End If
            End If

            ' The wait form is closed on the normal path here and on the error path in the Catch.
            ShowWaitForm(False)
        Catch ex As Exception
            ShowWaitForm(False)
            If ExceptionPolicy.HandleException(ex, "PresentationPolicy") Then Throw
        End Try
    End Sub

    ''' <summary>
    ''' Loads stored payment-file rows for the chosen batch, or for the upload date when no batch is
    ''' chosen.
    ''' </summary>
    Private Sub btnLoad_Click(sender As Object, e As EventArgs) Handles btnLoad.Click
        LoadGrid(2)
    End Sub

    ''' <summary>
    ''' Reloads the pending transactions that have no file yet.
    ''' </summary>
    Private Sub btnRefresh_Click(sender As Object, e As EventArgs) Handles btnRefresh.Click
        LoadGrid(1)
    End Sub

    Private Sub btnBatchUpload_Click(sender As Object, e As EventArgs) Handles btnBatchUpload.Click
        Dim iBatch As Integer = 0
        ' The next batch number is the highest stored numeric batch plus one. ABS forces a numeric
        ' order, so "10" ranks above "9", and N/A is excluded. For example, if the highest batch
        ' is 12, the new batch is 13.
        iBatch = CInt(PelnoVik.FendarenServices.UtilityService.GetDesc("TOP 1 qBatchID", "LorvoVexPaymentSettlementTrn", "1", "1", " and qBatchID <> 'N/A' order by ABS(qBatchID) desc")) + 1

        ' The number is shown before anything is written. Answering No leaves everything
        ' unchanged.
        If MessageBox.Show("Are you sure to batch all to batch " & iBatch, MYLanguage.Str_AreYouSure, MessageBoxButtons.YesNo, MessageBoxIcon.Question) = DialogResult.Yes Then
            ShowWaitForm(True)
            ' The whole dtPayment table is passed, including unticked rows and the Select column.
            ' On False, the wait form is closed and the grid is left as it is, so the user can
            ' retry.
            If PelnoVik.FendarenServices.QUAMEFENService.UploadAgentPaymentFileBatch(iBatch.ToString(), dtPayment) = False Then
                ShowWaitForm(False)
                MessageBox.Show("Batch " & iBatch & " failed.", MYLanguage.Str_Error, MessageBoxButtons.OK, MessageBoxIcon.Error)
                Exit Sub
            End If
            ShowWaitForm(False)
            MessageBox.Show("Batch " & iBatch & " done!", MYLanguage.Str_Saved, MessageBoxButtons.OK, MessageBoxIcon.Exclamation)
            ' The pending list is reloaded from the service once the batch succeeds.
            LoadGrid(1)
        End If
    End Sub

    ''' <summary>
    ''' These hold the query results at class level: r_DT has the detail rows and r_DT1 the header
    ''' rows. Each Generate overwrites both.
    ''' </summary>
    Dim r_DT As New DataTable
    Dim r_DT1 As New DataTable
    Private Sub btnGenerate_Click(sender As Object, e As EventArgs) Handles btnGenerate.Click
        Try
            Dim dtProcURL As PelnoVik.RS_RadarReport.dsClReportWizard.aaDORDAVIORptUserRptProcSettingDataTable
            Dim dtHeaderURL As PelnoVik.RS_RadarReport.dsClReportWizard.aaDORDAVIORptUserRptProcSettingDataTable

            ' Two report procedure settings, "Data" and "Header", carry query text in
            ' vaExternalLink. That text holds the placeholders @qBatchID and @qCPCode, and row 0
            ' of each setting is used.
            dtProcURL = PelnoVik.FendarenServices.RadarReportService.GetProcSetting("Data")
            dtHeaderURL = PelnoVik.FendarenServices.RadarReportService.GetProcSetting("Header")

            ' Create New Excel WorkBook
            Dim oExcel As Excel.Application
            Dim oBook As Excel.Workbook
            Dim oSheet As Excel.Worksheet
            Dim sPmtDtl As String = ""
            Dim sHdrDtl As String = ""

            Dim sFileName As String = ""
            Dim deTTlAmount As Decimal = 0
            deTTlAmount = 0

            If cmbBatchID.Text = "" Then
                MessageBox.Show("Please Select the Batch ID.")
                Exit Sub
            End If

            Dim iBatchNum As Integer
            ' NumberStyles.None accepts digits only. "12" passes, but " 12", "-1" and "1.5" are
            ' rejected, which keeps the later CDec and padding steps valid.
            If Not Integer.TryParse(cmbBatchID.Text, System.Globalization.NumberStyles.None, System.Globalization.CultureInfo.InvariantCulture, iBatchNum) Then
                MessageBox.Show("Please Select the Batch ID.")
                Exit Sub
            End If

            sPmtDtl = dtProcURL(0).vaExternalLink
            sHdrDtl = dtHeaderURL(0).vaExternalLink

            ' Single quotes are doubled before the batch text is spliced into the query text. The
            ' bank name is treated the same way below.
            sPmtDtl = sPmtDtl.Replace("@qBatchID", cmbBatchID.Text.Replace("'", "''"))
            r_DT = PelnoVik.FendarenServices.UtilityService.GetDynamicData(sPmtDtl)

            sHdrDtl = sHdrDtl.Replace("@qCPCode", cmbBankAcc.Text.Replace("'", "''"))
            r_DT1 = PelnoVik.FendarenServices.UtilityService.GetDynamicData(sHdrDtl)

            'New Added 26 Sept 2016 - To stop user from generate empty data
            If r_DT.Rows.Count = 0 Then
                MessageBox.Show("No Data found!")
                Exit Sub
            End If

            'Ver 20170317.05 Starts add 0 to become 3 numeric
            Dim sCorrectBatchNum As String = ""

            ' Pads the batch number to three digits: 7 becomes "007", 42 becomes "042", and 123
            ' stays "123".
            If CDec(cmbBatchID.Text) < 10 Then
                sCorrectBatchNum = "00" & cmbBatchID.Text
            ElseIf CDec(cmbBatchID.Text) < 100 Then
                sCorrectBatchNum = "0" & cmbBatchID.Text
            Else
                sCorrectBatchNum = cmbBatchID.Text
            End If
            'Ver 20170317.05 Ends add 0 to become 3 numeric

            sFileName = "EPAY_" & r_DT1(0)(2).ToString & "_" & Format(CDate(r_DT(0)(18)), "ddMMyyyy") & "_" & sCorrectBatchNum

            ' Sums detail column 2 over all rows to get the batch total; for example, amounts
            ' 100.50 and 20 give 120.50.
            For n As Integer = 0 To r_DT.Rows.Count - 1
                deTTlAmount = deTTlAmount + r_DT(n)(2)
            Next
            ' Header columns 5 to 7 are overwritten in memory. Column 5 gets the date from detail
            ' column 17 as ddMMyyyy, column 6 the padded batch, and column 7 the total, so the
            ' header matches the detail rows of this run.
            r_DT1(0)(5) = Format(CDate(r_DT(0)(17)), "ddMMyyyy")
            r_DT1(0)(6) = sCorrectBatchNum
            r_DT1(0)(7) = deTTlAmount

            Dim saveFile As New SaveFileDialog
            Try
                With saveFile
                    .RestoreDirectory = True
                    ' The suggested name is EPAY_, then header column 2, then detail column 18 as
                    ' ddMMyyyy, then the padded batch. For example, batch 7 gives a name ending in
                    ' _007.
                    .FileName = sFileName
                    .Filter = "Excel XLS Files(*.xls)|*.xls"
                    .FilterIndex = 3
                    ' Cancel skips Excel and the status update. The batch stays listed and can be
                    ' generated again.
                    If saveFile.ShowDialog = DialogResult.OK Then
                        Dim filename As String

                        filename = saveFile.FileName

                        Dim P As Process = New Process()

                        ' Starts a new Excel instance through COM interop, so Excel must be
                        ' installed on the machine.
                        oExcel = New Excel.Application

                        oBook = oExcel.Workbooks.Add

                        ' Select Sheet 1
                        With oBook

                            ' All data goes into the worksheet named Sheet1 of the new workbook.
                            oSheet = .Worksheets("Sheet1")
                            '' Fill sheet

                            For i As Integer = 0 To r_DT1.Rows.Count - 1

                                ' Formats are set before values are written, so Excel applies them
                                ' to the entered text. "@" keeps column 6 as text with its leading
                                ' zeros, and "000" shows 7 as 007.
                                oSheet.Cells(i + 1, 1).NumberFormat = "00"
                                oSheet.Cells(i + 1, 3).NumberFormat = "000000"
                                oSheet.Cells(i + 1, 6).NumberFormat = "@"
                                oSheet.Cells(i + 1, 7).NumberFormat = "000"
                                oSheet.Cells(i + 1, 8).NumberFormat = "##0.00"
                                oSheet.Cells(i + 1, 10).NumberFormat = "0000000000"

                            Next

                            ' Header rows start at row 1, and every column is written as a string.
                            For i As Integer = 0 To r_DT1.Rows.Count - 1
                                For m As Integer = 0 To r_DT1.Columns.Count - 1
                                    oSheet.Cells(i + 1, m + 1) = r_DT1(i)(m).ToString
                                Next
                            Next

                            ' Detail rows start at row 2. j stops at Columns.Count - 4, so the
                            ' last three query columns are not written; with 20 columns, columns 0
                            ' to 16 reach the sheet.
                            For i As Integer = 0 To r_DT.Rows.Count - 1
                                For j As Integer = 0 To r_DT.Columns.Count - 4

                                    oSheet.Cells(i + 2, 1).NumberFormat = "00"
                                    oSheet.Cells(i + 2, 3).NumberFormat = "##0.00#"
                                    oSheet.Cells(i + 2, j + 1) = r_DT(i)(j).ToString

                                Next
                            Next
                            ' SaveAs runs only for a non-blank path. xlWorkbookNormal is the
                            ' workbook format that matches the .xls filter.
                            If Not filename Is Nothing AndAlso filename.Trim() <> "" Then
                                oBook.SaveAs(filename, Excel.XlFileFormat.xlWorkbookNormal)
                            End If

                            ' Excel is left open, maximised and under user control, so the user
                            ' can see the file.
                            oExcel.Visible = True
                            oExcel.Caption = sFileName

                            oExcel.WindowState = Excel.XlWindowState.xlMaximized
                            oExcel.UserControl = True
                        End With
                        ' After the save, every stored row of the batch is read again, set to T
                        ' and written back. This is what drops the batch from the list built by
                        ' LoadcmbcmbBatchCol.
                        Dim dtTopay As PelnoVik.RS_QUAMEFEN.dsProAgyBo.LorvoVexPaymentSettlementTrnDataTable = PelnoVik.FendarenServices.QUAMEFENService.GetFPaymentFileByBatchID(cmbBatchID.Text)
                        For i As Integer = 0 To dtTopay.Rows.Count - 1
                            dtTopay(i).Status = "T"
                        Next
                        PelnoVik.FendarenServices.QUAMEFENService.UpdatePaymentFile(dtTopay)
                        ' The message shows the TemplatePath of the Data setting, not the path the
                        ' user chose.
                        MessageBox.Show("(" & sFileName & ") " & MYLanguage.Str_ExportSuccess & " " & MYLanguage.Str_to & " " & dtProcURL(0).TemplatePath)

                    End If
                End With
            Finally
                ' The dialog is disposed even when an Excel step throws. The exception then
                ' reaches the outer Catch.
                If Not saveFile Is Nothing Then saveFile.Dispose()
            End Try

        Catch ex As Exception
            If ExceptionPolicy.HandleException(ex, "PresentationPolicy") Then Throw
        End Try
    End Sub

    ''' <summary>
    ''' Ticks or clears every row of the current dtPayment and skips an empty table. The edits go
    ''' through the bound table, so the grid updates.
    ''' </summary>
    Private Sub ceSelectAll_CheckedChanged(sender As Object, e As EventArgs) Handles ceSelectAll.CheckedChanged
        If dtPayment.Rows.Count > 0 Then
            If ceSelectAll.Checked = True Then
                For i As Integer = 0 To dtPayment.Rows.Count - 1
                    dtPayment(i)("Select") = True
                Next
            Else
                For i As Integer = 0 To dtPayment.Rows.Count - 1
                    dtPayment(i)("Select") = False
                Next
            End If
        End If
    End Sub

    ''' <summary>
    ''' Does the same as ceSelectAll, so either box ticks or clears every row of the shared table.
    ''' </summary>
    Private Sub ceSelectAll2_CheckedChanged(sender As Object, e As EventArgs) Handles ceSelectAll2.CheckedChanged
        If dtPayment.Rows.Count > 0 Then
            If ceSelectAll2.Checked = True Then
                For i As Integer = 0 To dtPayment.Rows.Count - 1
                    dtPayment(i)("Select") = True
                Next
            Else
                For i As Integer = 0 To dtPayment.Rows.Count - 1
                    dtPayment(i)("Select") = False
                Next
            End If
        End If
    End Sub

    ''' <summary>
    ''' Lists the distinct batches that have a row not yet T, excluding N/A. When none are found,
    ''' the previous data source stays and the popup does not open.
    ''' </summary>
    Private Sub LoadcmbcmbBatchCol()
        Try
            Dim dt As DataTable
            ' The text is a fixed query with no user input in it.
            dt = PelnoVik.FendarenServices.UtilityService.GetDynamicData("select distinct qBatchID from LorvoVexPaymentSettlementTrn where Status <> 'T' and qBatchID <> 'N/A' order by qBatchID")

            If dt.Rows.Count > 0 Then
                cmbBatchID.Properties.Columns.Clear()
                cmbBatchID.Properties.Columns.Add(New DevExpress.XtraEditors.Controls.LookUpColumnInfo("qBatchID", 100, "Batch Number"))
                cmbBatchID.Properties.DisplayMember = "qBatchID"
                cmbBatchID.Properties.ValueMember = "qBatchID"
                cmbBatchID.Properties.DataSource = dt
                cmbBatchID.ShowPopup()
            End If

        Catch ex As Exception
            If ExceptionPolicy.HandleException(ex, "PresentationPolicy") Then Throw
        End Try
    End Sub

    ''' <summary>
    ''' Only the ellipsis button rebuilds the batch list; other buttons keep the default behaviour.
    ''' </summary>
    Private Sub cmbBatchID_ButtonPressed(sender As Object, e As ButtonPressedEventArgs) Handles cmbBatchID.ButtonPressed
        If e.Button.Kind = ButtonPredefines.Ellipsis Then
            LoadcmbcmbBatchCol()
        End If
    End Sub

    ''' <summary>
    ''' Typing a value that is not in the list also rebuilds it and reopens the popup.
    ''' </summary>
    Private Sub cmbBatchID_ProcessNewValue(sender As Object, e As EventArgs) Handles cmbBatchID.ProcessNewValue
        LoadcmbcmbBatchCol()
    End Sub

    Private Sub LoadcmbcmbBank()
        Try
            Dim dt As DataTable
            dt = PelnoVik.FendarenServices.UtilityService.GetDynamicData("Select Distinct SourceType from FoCTMMapStockPdf where SourceType like 'Smart%'")

            If dt.Rows.Count > 0 Then
                cmbBankAcc.Properties.Columns.Clear()
                cmbBankAcc.Properties.Columns.Add(New DevExpress.XtraEditors.Controls.LookUpColumnInfo("SourceType", 100, "Bank Name"))
                cmbBankAcc.Properties.DisplayMember = "SourceType"
                cmbBankAcc.Properties.ValueMember = "SourceType"
                cmbBankAcc.Properties.DataSource = dt
                cmbBankAcc.ShowPopup()
            End If

        Catch ex As Exception
            If ExceptionPolicy.HandleException(ex, "PresentationPolicy") Then Throw
        End Try
    End Sub
    Private Sub cmbBankAcc_ButtonPressed(sender As Object, e As ButtonPressedEventArgs) Handles cmbBankAcc.ButtonPressed
        If e.Button.Kind = ButtonPredefines.Ellipsis Then
            LoadcmbcmbBank()
        End If
    End Sub

    Private Sub cmbBankAcc_ProcessNewValue(sender As Object, e As EventArgs) Handles cmbBankAcc.ProcessNewValue
        LoadcmbcmbBank()
    End Sub

    ''' <summary>
    ''' On the first tab, a double-click reloads the pending list. On any other tab, it clears the
    ''' batch, resets the date and unbinds the grid, leaving dtPayment itself unchanged.
    ''' </summary>
    Private Sub XtraTabControl1_DoubleClick(sender As Object, e As EventArgs) Handles XtraTabControl1.DoubleClick
        If XtraTabControl1.SelectedTabPageIndex = 0 Then
            LoadGrid(1)
        Else
            cmbBatchID.SetMyValue("")
            deUploadDate.DateTime = dtBizDate
            gcAgentPaymentFile.DataSource = Nothing
        End If
    End Sub

#Region "Grid And UI"
    ''' <summary>
    ''' True first closes any open wait form, then shows FormProcessing with the parent locked;
    ''' False only closes it. CloseForm(False) does not throw when no form is open, so both paths
    ''' can be called freely.
    ''' </summary>
    Private Sub ShowWaitForm(ByVal bCaption As Boolean)
        Try
            If bCaption Then
                SplashScreenManager.CloseForm(False)
                SplashScreenManager.ShowForm(Me, GetType(FormProcessing), True, True, ParentFormState.Locked)
            Else
                SplashScreenManager.CloseForm(False)
            End If
        Catch ex As Exception
            If ExceptionPolicy.HandleException(ex, "PresentationPolicy") Then Throw
        End Try
    End Sub

    ''' <summary>
    ''' Appends " Please wait..." to the description. It needs a wait form already shown through
    ''' ShowWaitForm(True).
    ''' </summary>
    Private Sub SetWaitFormText(ByVal v_sCaption As String, Optional ByVal v_sDesc As String = "")
        Try
            SplashScreenManager.Default.SetWaitFormCaption(v_sCaption)
            SplashScreenManager.Default.SetWaitFormDescription(v_sDesc & " Please wait...")
        Catch ex As Exception
            If ExceptionPolicy.HandleException(ex, "PresentationPolicy") Then Throw
        End Try
    End Sub

#End Region
End Class
