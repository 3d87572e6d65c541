' Exports the fund view to an Excel template through Office interop, after checking that at least
' one of the four holdings tables has rows, that a fund group is chosen and that the template file
' can be read. The workbook gets a summary block (fund group, portfolio value, market value, asset
' classes with a liquidity line), then one detail section starting at row 6. The detail section
' comes from the equity, cash, bond or derivative table. Next come KLSE-sector and internal-sector
' breakdowns sorted by holding. Excel is then shown to the user, and any exception goes to the
' Enterprise Library "PresentationPolicy".
Imports Microsoft.Practices.EnterpriseLibrary.ExceptionHandling

Partial Public Class UcRPFundView
    Inherits DevExpress.XtraEditors.XtraUserControl

    ''' <summary>
    ''' Fills the template's fixed cells in place and leaves the open workbook to the user. Nothing
    ''' here saves it, closes it or quits Excel. Every failure inside, including a missing grid data
    ''' source or column, ends in the Catch below.
    ''' </summary>
    Private Sub BtnExcel_Click(sender As Object, e As EventArgs) Handles BtnExcel.Click
        Try
            ' Uses Or, not OrElse, so all four Rows.Count checks run. The export goes ahead if any
            ' one table has rows, otherwise the Else branch reports that there is nothing to
            ' export.
            If DTMstFundView.Rows.Count > 0 Or DTBndMstFundView.Rows.Count > 0 Or DTDevMstFundView.Rows.Count > 0 Or DTCshMstFundView.Rows.Count > 0 Then
                Dim ReportDir As String = getLocalReportDirectory()
                ' Fetches the template by name before the fund group check, so a template is
                ' requested even when that check then stops the export. The path built on the next
                ' line assumes it lands in the local report directory.
                DownloadExcelFileFromServerFolder("MelbeVel_FundView.xls")
                Dim filename As String = ReportDir & "\MelbeVel_FundView.xls"
                Dim strMsg As String = ""
                If Me.CmbFundGrpCode.EditValue = Nothing Then
                    strMsg = "Fund Group Code " & MYLanguage.Str_CannotBeEmpty
                    MessageBox.Show(strMsg, MYLanguage.Str_Warning, MessageBoxButtons.OK, MessageBoxIcon.Exclamation)
                    Exit Sub
                End If
                ' "R" asks for read access. On False the export stops and shows whatever text the
                ' call left in strMsg, which was passed in empty.
                If CheckFileAccess(filename, "R", strMsg) = False Then
                    MessageBox.Show(strMsg, MYLanguage.Str_Warning, MessageBoxButtons.OK, MessageBoxIcon.Exclamation)
                    Exit Sub
                End If
                ' Starts a new Excel instance on every click. It stays hidden until the end, so a
                ' failure part way through leaves it running unseen.
                Dim xla As New Microsoft.Office.Interop.Excel.Application

                Dim dtX As DataTable
                ' The asset class grid's table must have at least one row, because row 0 is read
                ' below without a count check.
                dtX = Me.GridAssetClass.DataSource
                xla.Workbooks.Open(filename)

                xla.Range("B2").Value = Me.CmbFundGrpCode.EditValue.ToString
                xla.Range("E2").Value = Me.LblPortFolioValue.Text
                xla.Range("E3").Value = Me.LblMV.Text
                ' Rows G2:I4 hold at most three asset classes. Any rows past index 2 in the table
                ' are not exported.
                xla.Range("G2").Value = dtX.AsEnumerable(0).Item("AssetClass").ToString
                xla.Range("H2").Value = dtX.AsEnumerable(0).Item("Holding").ToString
                xla.Range("I2").Value = dtX.AsEnumerable(0).Item("FundP").ToString
                If dtX.Rows.Count > 1 Then
                    xla.Range("G3").Value = dtX.AsEnumerable(1).Item("AssetClass").ToString
                    xla.Range("H3").Value = dtX.AsEnumerable(1).Item("Holding").ToString
                    xla.Range("I3").Value = dtX.AsEnumerable(1).Item("FundP").ToString
                Else
                    ' With only one asset class, row 3 is blanked so that template text cannot
                    ' remain between the first class and the liquidity line.
                    xla.Range("G3").Value = ""
                    xla.Range("H3").Value = ""
                    xla.Range("I3").Value = ""
                End If
                If dtX.Rows.Count > 2 Then
                    xla.Range("G4").Value = dtX.AsEnumerable(2).Item("AssetClass").ToString
                    xla.Range("H4").Value = dtX.AsEnumerable(2).Item("Holding").ToString
                    xla.Range("I4").Value = dtX.AsEnumerable(2).Item("FundP").ToString
                    ' The liquidity line goes right after the last asset class written. Its
                    ' holding is the portfolio value in E2 minus the listed holdings, and its
                    ' percent is 100 minus the listed percents. Strings starting with "=" are
                    ' stored by Excel as formulas.
                    xla.Range("G5").Value = "LIQUIDITY"
                    xla.Range("H5").Value = "=E2-SUM(H2:H4)"
                    xla.Range("I5").Value = "=100-SUM(I2:I4)"
                Else
                    xla.Range("G5").Value = ""
                    xla.Range("H5").Value = ""
                    xla.Range("I5").Value = ""
                    ' With one or two classes, liquidity moves up to row 4 and row 5 is blanked.
                    ' Example: E2 = 1000, holdings 600 and 300, percents 60 and 30. Then H4 = 1000
                    ' − 900 = 100 and I4 = 100 − 90 = 10.
                    xla.Range("G4").Value = "LIQUIDITY"
                    xla.Range("H4").Value = "=E2-SUM(H2:H3)"
                    xla.Range("I4").Value = "=100-SUM(I2:I3)"
                End If

                ' The weight total comes only from the equity table. When that table is empty it
                ' stays 0, so the Weight columns N, T and Y are written blank for every other kind
                ' of holding.
                Dim totalWeight As Double = 0
                If DTMstFundView.Rows.Count > 0 Then
                    ' SUM over a column whose values are all null gives DBNull, which maps to 0
                    ' here. IIf evaluates both branches, so Compute runs twice.
                    totalWeight = IIf(IsDBNull(DTMstFundView.Compute("SUM(Weight)", "")), 0, DTMstFundView.Compute("SUM(Weight)", ""))
                    ' Clears the whole detail area A6:Y1000 before writing. This also clears the
                    ' sector columns Q–Y, which are filled again after all holdings sections.
                    xla.Range("A6:Y1000").ClearContents()

                    ' Row 6 takes the headers and data starts at row 7, one row per table row in
                    ' table order.
                    Dim i_Row As Integer = 7

                    For i As Integer = 0 To DTMstFundView.Rows.Count - 1
                        ' Headers are written inside the first loop pass, so they only appear when
                        ' the table has at least one row.
                        If i = 0 Then
                            xla.Range("A6").Value = "Stock Name"
                            xla.Range("B6").Value = "Sector"
                            xla.Range("C6").Value = "No of Shares"
                            xla.Range("D6").Value = "CCY"
                            xla.Range("E6").Value = "Market Price (SC)"
                            xla.Range("F6").Value = "Average Cost (SC)"
                            xla.Range("G6").Value = "Average Cost (FC)"
                            xla.Range("H6").Value = "Cost (FC)"
                            xla.Range("I6").Value = "Cost (SC)"
                            xla.Range("J6").Value = "Market Value (FC)"
                            xla.Range("K6").Value = "% of NAV"
                            xla.Range("L6").Value = "UnGnL (FC)"
                            xla.Range("M6").Value = "UnGnL %"
                            ' The Weight column header and values are shown only when the summed
                            ' weight is positive. A zero or negative total leaves N empty
                            ' throughout.
                            If totalWeight > 0 Then
                                xla.Range("N6").Value = "Weight %"
                            Else
                                xla.Range("N6").Value = ""
                            End If
                        End If
                        xla.Range("A" & i_Row).Value = DTMstFundView.Item(i).Item("StockName").ToString
                        xla.Range("B" & i_Row).Value = DTMstFundView.Item(i).Item("SectorName").ToString
                        xla.Range("C" & i_Row).Value = DTMstFundView.Item(i).Item("UnitFaceValue").ToString
                        xla.Range("D" & i_Row).Value = DTMstFundView.Item(i).Item("StockCurrency").ToString
                        xla.Range("E" & i_Row).Value = DTMstFundView.Item(i).Item("Price").ToString
                        xla.Range("F" & i_Row).Value = DTMstFundView.Item(i).Item("AvgCostSC").ToString
                        xla.Range("G" & i_Row).Value = DTMstFundView.Item(i).Item("AvgCost").ToString
                        xla.Range("H" & i_Row).Value = DTMstFundView.Item(i).Item("CostFC").ToString
                        xla.Range("I" & i_Row).Value = DTMstFundView.Item(i).Item("CostSC").ToString
                        xla.Range("J" & i_Row).Value = DTMstFundView.Item(i).Item("MarketValueFC").ToString
                        xla.Range("K" & i_Row).Value = DTMstFundView.Item(i).Item("MVP").ToString
                        xla.Range("L" & i_Row).Value = DTMstFundView.Item(i).Item("UnGnL").ToString
                        xla.Range("M" & i_Row).Value = DTMstFundView.Item(i).Item("UnGnLP").ToString
                        If totalWeight > 0 Then
                            xla.Range("N" & i_Row).Value = DTMstFundView.Item(i).Item("Weight").ToString
                        Else
                            xla.Range("N" & i_Row).Value = ""
                        End If
                        i_Row += 1
                    Next
                End If

                ' Each holdings section clears the same range and starts again at row 7. If
                ' several tables have rows, only the last non-empty one in the order equity, cash,
                ' bond, derivative stays in the sheet.
                If DTCshMstFundView.Rows.Count > 0 Then
                    xla.Range("A6:Y1000").ClearContents()

                    Dim i_Row As Integer = 7

                    For i As Integer = 0 To DTCshMstFundView.Rows.Count - 1
                        If i = 0 Then
                            xla.Range("A6").Value = "Stock Name"
                            xla.Range("B6").Value = "Units"
                            xla.Range("C6").Value = "Market Value"
                            xla.Range("D6").Value = "Cost"
                            xla.Range("E6").Value = "Sector"
                            xla.Range("F6").Value = "Market Value %"
                            xla.Range("G6").Value = "UnGnL"
                            xla.Range("H6").Value = "UnGnL %"
                            xla.Range("I6").Value = "Purchase Date"
                            xla.Range("J6").Value = "Purchase YTM %"
                            xla.Range("K6").Value = "Accrued Interest"
                            xla.Range("L6").Value = "Master ID"
                        End If
                        xla.Range("A" & i_Row).Value = DTCshMstFundView.Item(i).Item("StockName").ToString
                        xla.Range("B" & i_Row).Value = DTCshMstFundView.Item(i).Item("UnitFaceValue").ToString
                        xla.Range("C" & i_Row).Value = DTCshMstFundView.Item(i).Item("MarketValueFC").ToString
                        xla.Range("D" & i_Row).Value = DTCshMstFundView.Item(i).Item("CostFC").ToString
                        ' Cash rows take their sector from qKLSESector rather than the SectorName
                        ' column used for equities.
                        xla.Range("E" & i_Row).Value = DTCshMstFundView.Item(i).Item("qKLSESector").ToString
                        xla.Range("F" & i_Row).Value = DTCshMstFundView.Item(i).Item("MVP").ToString
                        xla.Range("G" & i_Row).Value = DTCshMstFundView.Item(i).Item("UnGnL").ToString
                        xla.Range("H" & i_Row).Value = DTCshMstFundView.Item(i).Item("UnGnLP").ToString
                        xla.Range("I" & i_Row).Value = DTCshMstFundView.Item(i).Item("PurchaseDate").ToString
                        xla.Range("J" & i_Row).Value = DTCshMstFundView.Item(i).Item("PurchaseYTM").ToString
                        xla.Range("K" & i_Row).Value = DTCshMstFundView.Item(i).Item("AccruedInterest").ToString
                        xla.Range("L" & i_Row).Value = DTCshMstFundView.Item(i).Item("qMasterID").ToString
                        i_Row += 1
                    Next
                End If
                ' Bond output replaces any equity or cash output written above, because it clears
                ' A6:Y1000 again.
                If DTBndMstFundView.Rows.Count > 0 Then
                    xla.Range("A6:Y1000").ClearContents()

                    Dim i_Row As Integer = 7

                    For i As Integer = 0 To DTBndMstFundView.Rows.Count - 1
                        If i = 0 Then
                            xla.Range("A6").Value = "Stock Name"
                            xla.Range("B6").Value = "Units"
                            xla.Range("C6").Value = "Clean Market Value"
                            xla.Range("D6").Value = "Cost"
                            xla.Range("E6").Value = "Sector"
                            xla.Range("F6").Value = "Price"
                            xla.Range("G6").Value = "Value YTM"
                            xla.Range("H6").Value = "Purchase YTM %"
                            xla.Range("I6").Value = "Accrued Interest"
                            xla.Range("J6").Value = "Tenor"
                            xla.Range("K6").Value = "UnGnL"
                            ' This header is paired with the AvgCost field written to column L
                            ' below.
                            xla.Range("L6").Value = "Cost + Amort/Accre"
                            xla.Range("M6").Value = "PVBP"

                        End If
                        xla.Range("A" & i_Row).Value = DTBndMstFundView.Item(i).Item("StockName").ToString
                        xla.Range("B" & i_Row).Value = DTBndMstFundView.Item(i).Item("UnitFaceValue").ToString
                        xla.Range("C" & i_Row).Value = DTBndMstFundView.Item(i).Item("MarketValueFC").ToString
                        xla.Range("D" & i_Row).Value = DTBndMstFundView.Item(i).Item("CostFC").ToString
                        xla.Range("E" & i_Row).Value = DTBndMstFundView.Item(i).Item("qKLSESector").ToString
                        xla.Range("F" & i_Row).Value = DTBndMstFundView.Item(i).Item("Price").ToString
                        xla.Range("G" & i_Row).Value = DTBndMstFundView.Item(i).Item("ValueYTM").ToString
                        xla.Range("H" & i_Row).Value = DTBndMstFundView.Item(i).Item("PurchaseYTM").ToString
                        xla.Range("I" & i_Row).Value = DTBndMstFundView.Item(i).Item("AccruedInterest").ToString
                        xla.Range("J" & i_Row).Value = DTBndMstFundView.Item(i).Item("Tenor").ToString
                        xla.Range("K" & i_Row).Value = DTBndMstFundView.Item(i).Item("UnGnL").ToString
                        xla.Range("L" & i_Row).Value = DTBndMstFundView.Item(i).Item("AvgCost").ToString
                        xla.Range("M" & i_Row).Value = DTBndMstFundView.Item(i).Item("PVBP").ToString
                        i_Row += 1
                    Next
                End If

                ' Derivatives are written last among the holdings tables, so when this table has
                ' rows it is the detail section that remains.
                If DTDevMstFundView.Rows.Count > 0 Then
                    xla.Range("A6:Y1000").ClearContents()

                    Dim i_Row As Integer = 7

                    For i As Integer = 0 To DTDevMstFundView.Rows.Count - 1
                        If i = 0 Then
                            xla.Range("A6").Value = "Stock Name"
                            xla.Range("B6").Value = "Product Type"
                            xla.Range("C6").Value = "Derivative Type"
                            xla.Range("D6").Value = "Unit"
                            xla.Range("E6").Value = "Market Value"
                            xla.Range("F6").Value = "Cost FC"
                            xla.Range("G6").Value = "Cost SC"
                            xla.Range("H6").Value = "Sector"
                            xla.Range("I6").Value = "Price"
                            xla.Range("J6").Value = "Ref Price"
                            xla.Range("K6").Value = "Market Value %"
                            xla.Range("L6").Value = "UnGnL"
                            xla.Range("M6").Value = "UnGnL %"
                            xla.Range("N6").Value = "Purchase Date"
                            xla.Range("O6").Value = "Maturity Date"

                        End If
                        xla.Range("A" & i_Row).Value = DTDevMstFundView.Item(i).Item("StockName").ToString
                        xla.Range("B" & i_Row).Value = DTDevMstFundView.Item(i).Item("qProductType").ToString
                        xla.Range("C" & i_Row).Value = DTDevMstFundView.Item(i).Item("qDerType").ToString
                        xla.Range("D" & i_Row).Value = DTDevMstFundView.Item(i).Item("UnitFaceValue").ToString
                        xla.Range("E" & i_Row).Value = DTDevMstFundView.Item(i).Item("MarketValueFC").ToString
                        xla.Range("F" & i_Row).Value = DTDevMstFundView.Item(i).Item("CostFC").ToString
                        xla.Range("G" & i_Row).Value = DTDevMstFundView.Item(i).Item("CostSC").ToString
                        xla.Range("H" & i_Row).Value = DTDevMstFundView.Item(i).Item("qKLSESector").ToString
                        xla.Range("I" & i_Row).Value = DTDevMstFundView.Item(i).Item("Price").ToString
                        xla.Range("J" & i_Row).Value = DTDevMstFundView.Item(i).Item("RefPrice").ToString
                        xla.Range("K" & i_Row).Value = DTDevMstFundView.Item(i).Item("MVP").ToString
                        xla.Range("L" & i_Row).Value = DTDevMstFundView.Item(i).Item("UnGnL").ToString
                        xla.Range("M" & i_Row).Value = DTDevMstFundView.Item(i).Item("UnGnLP").ToString
                        xla.Range("N" & i_Row).Value = DTDevMstFundView.Item(i).Item("PurchaseDate").ToString
                        xla.Range("O" & i_Row).Value = DTDevMstFundView.Item(i).Item("MaturityDate").ToString

                        i_Row += 1
                    Next
                End If

                ' The sector blocks are written whatever holdings section was chosen. Their Weight
                ' header depends on the equity weight total only.
                xla.Range("Q6").Value = "KLSE Sector"
                xla.Range("R6").Value = "Holdings (FC)"
                xla.Range("S6").Value = "% of NAV"
                If totalWeight > 0 Then
                    xla.Range("T6").Value = "Weight (%)"
                Else
                    xla.Range("T6").Value = ""
                End If

                Dim dtSec As New DataTable
                ' The New DataTable above is discarded, and dtSec refers to the grid's own bound
                ' table. The sort on the next line is set on that table's shared DefaultView and
                ' stays in effect after the export.
                dtSec = GridKLSESector.DataSource
                dtSec.DefaultView.Sort = "Holding DESC"
                Dim i_RowSec As Integer = 7
                ' Iterating the DefaultView, not Rows, is what gives the descending Holding order
                ' in column Q onward.
                For Each drSec In dtSec.DefaultView
                    xla.Range("Q" & i_RowSec).Value = drSec("SectorName").ToString
                    xla.Range("R" & i_RowSec).Value = drSec("Holding").ToString
                    xla.Range("S" & i_RowSec).Value = drSec("FundP").ToString
                    If totalWeight > 0 Then
                        ' Each sector row must have a Weight column when the equity weight total
                        ' is positive, otherwise the lookup throws.
                        xla.Range("T" & i_RowSec).Value = drSec("Weight").ToString
                    Else
                        xla.Range("T" & i_RowSec).Value = ""
                    End If

                    i_RowSec += 1
                Next

                xla.Range("V6").Value = "Internal Sector"
                xla.Range("W6").Value = "Holdings (FC)"
                xla.Range("X6").Value = "% of NAV"
                If totalWeight > 0 Then
                    xla.Range("Y6").Value = "Weight (%)"
                Else
                    xla.Range("Y6").Value = ""
                End If

                Dim dtISec As New DataTable
                ' Same pattern as the KLSE sectors: the internal sector grid's table is sorted in
                ' place by Holding, highest first, and written from row 7 in columns V–Y.
                dtISec = GridIntSector.DataSource
                dtISec.DefaultView.Sort = "Holding DESC"
                Dim i_RowISec As Integer = 7
                For Each drISec In dtISec.DefaultView
                    xla.Range("V" & i_RowISec).Value = drISec("SectorName").ToString
                    xla.Range("W" & i_RowISec).Value = drISec("Holding").ToString
                    xla.Range("X" & i_RowISec).Value = drISec("FundP").ToString
                    If totalWeight > 0 Then
                        xla.Range("Y" & i_RowISec).Value = drISec("Weight").ToString
                    Else
                        xla.Range("Y" & i_RowISec).Value = ""
                    End If

                    i_RowISec += 1
                Next


                ' Showing and maximizing Excel hands the filled, unsaved workbook over to the
                ' user.
                xla.Visible = True
                xla.WindowState = Microsoft.Office.Interop.Excel.XlWindowState.xlMaximized
            Else
                ' Reached only when all four holdings tables are empty. No template is fetched and
                ' Excel is not started in that case.
                MessageBox.Show(MYLanguage.Str_NoRecordToExport, MYLanguage.Str_NoRecord, MessageBoxButtons.OK, MessageBoxIcon.Information)
            End If
        Catch ex As Exception
            ' The named policy decides how the exception is handled. When it returns True, the
            ' bare Throw rethrows the original exception with its stack trace kept, otherwise the
            ' error is treated as handled.
            If ExceptionPolicy.HandleException(ex, "PresentationPolicy") Then
                Throw
            End If
        End Try
    End Sub
End Class
