Imports System.IO
Imports ObreRo
Imports Xunit

''' <summary>
''' The manual journal entry screen, opened from its permission row: ledger lines keyed in or loaded
''' from an Excel sheet, the balance check, and the journal sent to AccountingService.
''' </summary>
Public Class UcRPManualJournalEntryScrTests
    Implements IDisposable

    ''' <summary>
    ''' Drives the manual journal entry screen against a TestServer that xUnit builds afresh for
    ''' each test and disposes after it. OpenScreen writes the answers and starts the server, so
    ''' each test calls it once. Tests switch to single entry, pick fund F1 and add lines through
    ''' AddLedger, or upload a sheet instead. They then check the totals, the out-of-balance figure,
    ''' deletion from the ledger grid and the journal sent on save.
    ''' </summary>
    Private ReadOnly Server As New TestServer

    Public Sub Dispose() Implements IDisposable.Dispose
        Server.Dispose()
    End Sub

    ''' <summary>The fund's currency, prefix, cycle and unit trust flag all come from GetDesc: "1".</summary>
    Private Function OpenScreen() As UcRPManualJournalEntryScr
        Server.WritePermission("UcRPManualJournalEntryScr")
        Server.WriteData("UtilityService", "GetBoBizDate", "2024-03-15")
        Server.WriteData("UtilityService", "g_dtSysNow", "2024-03-15T10:00:00")
        Server.WriteData("UtilityService", "GetDesc", "1")
        Server.WriteData("UtilityService", "GetFendarenRunNo", "MJ0001")
        Server.Start()
        Return Server.OpenScreen("UcRPManualJournalEntryScr")
    End Function

    ''' <summary>
    ''' Side is the ledger type index, 0 for a debit and 1 for a credit, as the signs of the saved
    ''' amounts show; the asset account is always 001.
    ''' </summary>
    Private Sub AddLedger(ByVal Screen As UcRPManualJournalEntryScr, ByVal Account As String, ByVal Side As Integer, ByVal Amount As Decimal)
        Screen.CmbAccountCode.SetMyValue(Account)
        Screen.cmbAssetAccCode.SetMyValue("001")
        Screen.CmbLedgerType.SelectedIndex = Side
        Screen.calAmount.EditValue = Amount
        Screen.mmDescription.Text = "Audit fee"
        Screen.btnAddLedger.PerformClick()
    End Sub

    <Fact>
    Public Sub BalancedJournalIsSavedWithItsLines()
        Dim Screen = OpenScreen()
        Screen.btnSingleEntry.PerformClick()
        Screen.CmbFundCode.SetMyValue("F1")
        ' The debit of 100.005 is rounded to 100.01, so it equals the credit and the journal
        ' balances.
        AddLedger(Screen, "400100", 0, 100.005D)
        AddLedger(Screen, "200100", 1, 100.01D)
        Assert.Equal(100.01D, Screen.calTotalDebit.Value)
        Assert.Equal(0D, Screen.calOutOfBalance.Value)

        Using Answers As New ModalAnswers
            Screen.btnMJournalSave.PerformClick()
            Assert.Contains(Answers.Text, Function(Text) Text.Contains("Successfully saved.") AndAlso Text.Contains("MJ0001"))
        End Using
        Dim Journal = Server.Journal
        Assert.Contains("AccountingService UpdateLorvoVexManualJournalTrn", Journal)
        ' Each line's key is the run number MJ0001 plus its line number. The GL code reads
        ' 1-1001-400100 from GetDesc's 1, the asset account 001 and the account, and credits are
        ' stored negative.
        Assert.Contains("<GLKey>MJ0001-1</GLKey>", Journal)
        Assert.Contains("<JournalID>MJ0001</JournalID>", Journal)
        Assert.Contains("<GLCode>1-1001-400100</GLCode>", Journal)
        Assert.Contains("<qFundCode>F1</qFundCode>", Journal)
        Assert.Contains("<Amount>100.01</Amount>", Journal)
        Assert.Contains("<GLCode>1-1001-200100</GLCode>", Journal)
        Assert.Contains("<Amount>-100.01</Amount>", Journal)
        Assert.Contains("<ApprovalStatus>P</ApprovalStatus>", Journal)
        ' After a save the reference shows the run number and only printing stays open, so the
        ' same journal cannot be saved twice.
        Assert.Equal("MJ0001", Screen.txtReferenceID.Text)
        Assert.True(Screen.btnPrint.Enabled)
        Assert.False(Screen.btnMJournalSave.Enabled)
    End Sub

    <Fact>
    Public Sub AnAccountTypedBeforeOneIsChosenLeavesTheAssetAccountOpen()
        Dim Screen = OpenScreen()
        Screen.btnSingleEntry.PerformClick()
        Screen.CmbFundCode.SetMyValue("F1")

        ' Typed text, unlike a chosen account, leaves the asset account editable.
        TypeInto(Screen.CmbAccountCode.Controls.OfType(Of TextBox)().Single(), "5001")
        Assert.Equal("5001", Screen.CmbAccountCode.Text)
        Assert.True(Screen.cmbAssetAccCode.Enabled)

        ' The account chosen then locks the asset account of a "5" account at "000".
        Screen.CmbAccountCode.SetMyValue("500100")
        Assert.Equal("000", Screen.cmbAssetAccCode.EditValue)
        Assert.False(Screen.cmbAssetAccCode.Enabled)
    End Sub

    <Fact>
    Public Sub JournalWithMoreCreditThanDebitIsRefused()
        Dim Screen = OpenScreen()
        Screen.btnSingleEntry.PerformClick()
        Screen.CmbFundCode.SetMyValue("F1")
        AddLedger(Screen, "400100", 0, 100D)
        AddLedger(Screen, "200100", 1, 150D)
        Assert.Equal(50D, Screen.calOutOfBalance.Value)

        Using Answers As New ModalAnswers
            ' Save and print is refused by the balance check before any journal request is made.
            Screen.btnSavePrint.PerformClick()
            Assert.Equal({"Ledger Not Balanced: Total debit and total credit do not balance."}, Answers.Text)
        End Using
        Assert.DoesNotContain("UpdateLorvoVexManualJournalTrn", Server.Journal)
    End Sub

    <Fact>
    Public Sub ALedgerLineIsDeletedByAClickOnItsDeleteButton()
        Dim Screen = OpenScreen()
        Screen.btnSingleEntry.PerformClick()
        Screen.CmbFundCode.SetMyValue("F1")
        AddLedger(Screen, "400100", 0, 100D)
        AddLedger(Screen, "200100", 1, 100D)
        Dim Grid As DataGridView = Screen.gcLedger.Controls.OfType(Of DataGridView)().First()

        ' the row's buttons stand at the right of its last cell, Edit then Delete, within the grid
        Dim Cell As Drawing.Rectangle = Grid.GetCellDisplayRectangle(Grid.ColumnCount - 1, 1, True)
        Assert.True(Cell.Width >= 40)
        ' Yes answers the delete confirmation.
        Using Answers As New ModalAnswers(ModalAnswers.Press(DialogResult.Yes))
            ClickAt(Grid, New Drawing.Point(Cell.Right - 10, Cell.Top + Cell.Height \ 2))
            Assert.Equal({"Delete: Are you sure you want to delete this ledger entry?"}, Answers.Text)
        End Using
        Assert.Equal(1, Screen.GridView.RowCount)
        ' Only the 100 debit is left, so all of it is out of balance.
        Assert.Equal(100D, Screen.calOutOfBalance.Value)
    End Sub

    <Fact>
    Public Sub DeleteInASortedGridDeletesTheLineClicked()
        Dim Screen = OpenScreen()
        Screen.btnSingleEntry.PerformClick()
        Screen.CmbFundCode.SetMyValue("F1")
        AddLedger(Screen, "400100", 0, 50D)
        AddLedger(Screen, "400100", 0, 70D)
        ' Sorting debits descending shows the 70 line first, so display row 0 is the second line
        ' added. Deleting by display position must leave the 50 debit, whereas deleting by the
        ' underlying index would leave 70.
        Screen.gvColDebit.SortOrder = DevExpress.Data.ColumnSortOrder.Descending
        Dim Grid As DataGridView = Screen.gcLedger.Controls.OfType(Of DataGridView)().First()

        Dim Cell As Drawing.Rectangle = Grid.GetCellDisplayRectangle(Grid.ColumnCount - 1, 0, True)
        Using Answers As New ModalAnswers(ModalAnswers.Press(DialogResult.Yes))
            ClickAt(Grid, New Drawing.Point(Cell.Right - 10, Cell.Top + Cell.Height \ 2))
        End Using
        Assert.Equal(50D, Screen.calTotalDebit.Value)
    End Sub

    <Fact>
    Public Sub BatchUploadLoadsTheSheetsLedgerLines()
        Dim Screen = OpenScreen()
        Dim FileName As String = Path.Combine(Server.DataFolder, "journal.xlsx")
        Dim Excel As New Microsoft.Office.Interop.Excel.Application
        Dim Book = Excel.Workbooks.Add()
        Dim Sheet As Microsoft.Office.Interop.Excel.Worksheet = Book.Sheets(1)
        ' Column C is formatted as text so the asset account 001 keeps its leading zeros.
        Sheet.Range("C:C").NumberFormat = "@"
        ' A header row, then a debit and a credit of 250 for fund F1.
        Sheet.Range("A1:G3").Value = New Object(,) {{"Fund", "Account", "Asset", "Currency", "Debit", "Credit", "Description"},
                                                    {"F1", "400100", "001", "MYR", 250, 0, "Accrual"},
                                                    {"F1", "200100", "001", "MYR", 0, 250, "Accrual"}}
        Book.SaveAs(FileName)
        Excel.Quit()

        ' The file dialog is answered with the sheet's path while Batch Upload is pressed.
        Using New ModalAnswers(ModalAnswers.PickFile(FileName))
            Screen.btnBatchUpload.PerformClick()
        End Using

        Assert.Equal(2, Screen.GridView.RowCount)
        ' An uploaded line puts the sheet's currency MYR into the GL code, and the upload sets the
        ' fund and locks single entry.
        Assert.Equal("1-MYR001-400100", Screen.GridView.GetRowCellValue(0, "GLCode"))
        Assert.Equal(250D, Screen.calTotalCredit.Value)
        Assert.Equal(0D, Screen.calOutOfBalance.Value)
        Assert.False(Screen.btnSingleEntry.Enabled)
        Assert.Equal("F1", Screen.CmbFundCode.EditValue)
    End Sub

End Class
