Imports System.Drawing
Imports System.IO
Imports ObreRo
Imports Xunit

''' <summary>
''' The placement batch upload, non-omnibus: in front office the sheet read with each placement's
''' veto and limits, each fund's cash left, an adjustment, and the upload; in back office the upload.
''' </summary>
Public Class UCRPPlacementBatchUploadTests
    Implements IDisposable

    ''' <summary>
    ''' Each test owns one server and one sheet path made unique by a GUID, so tests never share a
    ''' workbook.
    ''' </summary>
    Private ReadOnly Server As New TestServer
    Private ReadOnly Sheet As String = Path.Combine(Path.GetTempPath(), "Placements." & Guid.NewGuid().ToString("N") & ".xlsx")

    ''' <summary>
    ''' File.Delete does not throw when the file is absent, so Dispose works even if no sheet was
    ''' written.
    ''' </summary>
    Public Sub Dispose() Implements IDisposable.Dispose
        Server.Dispose()
        File.Delete(Sheet)
    End Sub

    ''' <summary>The back end of a front-office upload: each fund's cash available, a passed veto, no limits.</summary>
    Private Sub WriteBackEnd(ByVal CashFund01 As Decimal)
        Server.WritePermission("UCRPPlacementBatchUpload")
        Server.WriteData("UtilityService", "GetBoBizDate", "2024-03-29")
        ' The funds' SkipLimitCheck.
        Server.WriteData("UtilityService", "GetDesc", "0")
        Server.WriteData("LimitEngineService", "GetLimit_Cash.v_sVeto", "True")
        ' Each string gives one row of the reply as field=value pairs separated by semicolons.
        Server.WriteRows("SysaVelService", "GetRCashSODCashAvailable", New PelnoVik.RS_SysaVel.DsProCshFo.sp_GenRCSODCashAvailableDataTable,
                         "qFundCode=FUND01;CashAvailable=" & CashFund01, "qFundCode=FUND02;CashAvailable=500000")
        ' The batch's working records, which the upload clears.
        Dim Working As New DataTable("FoTempWorkingTrn")
        Working.Columns.Add("qTempTrnID")
        Working.Rows.Add("W1")
        ' The service folder must exist before WriteXml writes the file into it, and the file is
        ' named after the method it answers.
        Directory.CreateDirectory(Path.Combine(Server.DataFolder, "LimitEngineService"))
        Working.WriteXml(Path.Combine(Server.DataFolder, "LimitEngineService", "GetFoTempWorkingTrnBySectionID.xml"), XmlWriteMode.WriteSchema)
        ' The back-office test rewrites GetBoBizDate after this Start, so it relies on replies
        ' written after start still being served.
        Server.Start()
    End Sub

    ''' <summary>The upload sheet as GenerateFile lays it out, with two placements.</summary>
    Private Sub WriteSheet()
        Dim Xl As New Microsoft.Office.Interop.Excel.Application
        Dim Book = Xl.Workbooks.Add()
        ' Excel cells are indexed from 1, hence the +1 on both indices below.
        Dim Cells = Book.Sheets(1).Cells
        Book.Sheets(1).Name = "CSH"
        ' FUND01 places 400000 at 3.65 for 30 days and FUND02 places 300000 at 3.5 for 60 days,
        ' which are the figures behind the expected cash left and profit.
        Dim Rows As Object()() = {
            New Object() {"Group", "FundCode", "Rate", "Tenor", "PlacementDate", "MaturityDate", "FinancialInstitution", "PlacementType", "UnitFaceValue", "FIDealer", "BankAccount", "Currency", "RolloverFlag", "MaturityPrinciple", "MaturityProfit", "AccruedValuation", "Remark"},
            New Object() {"A", "FUND01", 3.65, 30, #4/1/2024#, #5/1/2024#, "BANK01", "FD", 400000, "DEALER", "ACC01", "MYR", 0, 0, 0, 1, "first"},
            New Object() {"B", "FUND02", 3.5, 60, #4/1/2024#, #5/31/2024#, "BANK02", "FD", 300000, "DEALER", "ACC02", "MYR", 0, 0, 0, 1, "second"}}
        For Row As Integer = 0 To Rows.Length - 1
            For Column As Integer = 0 To Rows(Row).Length - 1
                Cells(Row + 1, Column + 1).Value = Rows(Row)(Column)
            Next
        Next
        Book.SaveAs(Sheet)
        Book.Close()
    End Sub

    ''' <summary>Opens the screen, picks front office (or Office 0, back office) and non-omnibus, and loads the sheet.</summary>
    Private Function LoadSheet(ByRef Shown As List(Of String), Optional ByVal Office As Integer = 1) As UCRPPlacementBatchUpload
        WriteSheet()
        Dim Screen As UCRPPlacementBatchUpload = Server.OpenScreen("UCRPPlacementBatchUpload")
        ' Index 1 is front office and index 0 is back office.
        Screen.rgOffice.SelectedIndex = Office
        ' Index 1 of rgOmnibus is non-omnibus.
        Screen.rgOmnibus.SelectedIndex = 1
        ' PickFile answers the open-file dialog, and OK answers the message that follows.
        Using Answers As New ModalAnswers(ModalAnswers.PickFile(Sheet), ModalAnswers.Press(DialogResult.OK))
            Screen.btnBatchUpload.PerformClick()
            Shown = Answers.Text
        End Using
        Return Screen
    End Function

    <Fact>
    Public Sub TwoPlacementsAreLoadedWithTheirCashLeftAndUploaded()
        WriteBackEnd(1000000)
        Dim Shown As List(Of String) = Nothing
        Dim Screen = LoadSheet(Shown)

        Assert.Equal("Done: Import done.", Shown.Last())
        Dim Placements As DataTable = Screen.gcPlacement.DataSource
        Assert.Equal({"FUND01", "FUND02"}, Placements.Rows.Cast(Of DataRow).Select(Function(Row) Row("fund")))
        ' Cash left is cash available minus face value: 1,000,000 − 400,000 = 600,000 and 500,000
        ' − 300,000 = 200,000.
        Assert.Equal({600000.0, 200000.0}, Placements.Rows.Cast(Of DataRow).Select(Function(Row) CDbl(Row("cashleft"))))
        ' 400,000 × 3.65% × 30/365 = 1,200.00, and 300,000 × 3.5% × 60/365 = 1,726.03 after
        ' rounding.
        Assert.Equal({1200.0, 1726.03}, Placements.Rows.Cast(Of DataRow).Select(Function(Row) CDbl(Row("profit"))))
        Assert.Equal("True", Placements.Rows(0)("Veto"))
        Assert.True(Screen.gcCashLeft.Visible)
        Assert.True(Screen.btnUpload.Enabled)

        Using Answers As New ModalAnswers(ModalAnswers.Press(DialogResult.OK))
            Screen.btnUpload.PerformClick()
            Assert.Equal({"Done: Placements Upload Done."}, Answers.Text)
        End Using
        Dim Sent As String = Server.Request("UploadAllTypeCashBatchUpload")
        Assert.Contains("<fund>FUND01</fund>", Sent)
        Assert.Contains("<fund>FUND02</fund>", Sent)
        ' The rate of 3.65 in the sheet is sent as a fraction.
        Assert.Contains("<rate>0.0365</rate>", Sent)
        ' A front-office upload is sent with casePlacement 4, while the back-office test expects
        ' 2.
        Assert.Contains("casePlacement = 4", Sent)
        ' The batch's working record (W1) is updated as part of the upload.
        Assert.Contains("LimitEngineService UpdateFoTempWorkingTrn", Server.Journal)
        ' The screen starts again.
        Assert.Null(Screen.gcPlacement.DataSource)
    End Sub

    <Fact>
    Public Sub AFundShortOfCashIsRefused()
        ' 300,000 against a 400,000 placement leaves a shortfall of 100,000, shown in parentheses.
        WriteBackEnd(300000)
        Dim Shown As List(Of String) = Nothing
        Dim Screen = LoadSheet(Shown)

        Assert.Equal(Data_Validation_Failed & ": Cash available is not enough for the placements of:" & vbCrLf & "FUND01 MYR: (100,000.00)", Shown.Last())
        ' A refused sheet leaves the grid empty and the upload button disabled.
        Assert.Null(Screen.gcPlacement.DataSource)
        Assert.False(Screen.btnUpload.Enabled)
    End Sub

    <Fact>
    Public Sub AnAdjustmentMovesTheTotalAndTheCashLeftAndMarksAShortFund()
        WriteBackEnd(1000000)
        Dim Shown As List(Of String) = Nothing
        Dim Screen = LoadSheet(Shown)
        Dim Placements As DataTable = Screen.gcPlacement.DataSource

        ' The adjustment adds to the face value: 400,000 + 700,000 = 1,100,000, and 1,000,000 −
        ' 1,100,000 = −100,000. FUND02 is untouched at 200,000.
        Screen.gvPlacement.SetRowCellValue(0, "adjustment", 700000)

        Assert.Equal(1100000.0, CDbl(Placements.Rows(0)("total")))
        Assert.Equal(-100000.0, CDbl(Placements.Rows(0)("cashleft")))
        Assert.Equal(200000.0, CDbl(Placements.Rows(1)("cashleft")))
        ' The colours are keyed by cash-left value, with index 0 the back colour and index 1 the
        ' text colour.
        Dim Colors = CashLeftColors(Screen)
        Assert.Equal(Color.Red, Colors(-100000.0)(0))
        ' Its amount stays readable on the red.
        Assert.NotEqual(Color.Red, Colors(-100000.0)(1))
        Assert.NotEqual(Color.Red, Colors(200000.0)(0))
    End Sub

    <Fact>
    Public Sub ABackOfficeUploadWithAnUntickedDuePlacementUploads()
        WriteBackEnd(1000000)
        ' FUND01's placement matures on the business date, so it is due; it stays unticked.
        Server.WriteData("UtilityService", "GetBoBizDate", "2024-05-01")
        Dim Shown As List(Of String) = Nothing
        Dim Screen = LoadSheet(Shown, 0)

        ' Yes confirms the unticked-placement question and OK answers the result.
        Dim Said As List(Of String) = Click(Screen.btnUpload, ModalAnswers.Press(DialogResult.Yes), ModalAnswers.Press(DialogResult.OK))

        Assert.Equal({"Are you sure?: Are you sure to continue : " & vbCrLf & "1) 1 placements unchecked for auto settle.", "Done: Placements Upload Done."}, Said)
        Assert.Contains("casePlacement = 2", Server.Request("UploadAllTypeCashBatchUpload"))
    End Sub

    ''' <summary>
    ''' The title that the shortfall message starts with.
    ''' </summary>
    Private Const Data_Validation_Failed As String = "Data Validation Failed"

    ''' <summary>The back and text colours that the grid draws each cash-left cell with, by its value.</summary>
    Private Function CashLeftColors(ByVal Screen As UCRPPlacementBatchUpload) As Dictionary(Of Double, Color())
        Dim Colors As New Dictionary(Of Double, Color())
        ' The handler stores the appearance that each cash-left cell is drawn with.
        AddHandler Screen.gvPlacement.CustomDrawCell,
            Sub(sender, e)
                ' The key is the cell value, so two cells with equal cash left share one entry and
                ' the one drawn later wins.
                If e.Column.FieldName = "cashleft" Then Colors(CDbl(e.CellValue)) = {e.Appearance.BackColor, e.Appearance.ForeColor}
            End Sub
        Dim Grid As DataGridView = Screen.gcPlacement.Controls.OfType(Of DataGridView)().First()
        Using Drawn As New Bitmap(Grid.Width, Grid.Height)
            ' Drawing the inner grid to an off-screen bitmap makes it paint, which raises
            ' CustomDrawCell; the image itself is discarded.
            Grid.DrawToBitmap(Drawn, New Rectangle(0, 0, Grid.Width, Grid.Height))
        End Using
        Return Colors
    End Function

End Class
