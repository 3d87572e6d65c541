Imports System.IO
Imports ObreRo
Imports Xunit

''' <summary>
''' The transaction processing screen, opened from its permission row: an internal run of the
''' ticked products through ProcessingService.TranProcessing, its counts shown per product.
''' </summary>
Public Class UcRPTranProcessTests

    <Fact>
    Public Sub InternalRunProcessesTheTickedProductsOfTheCycle()
        Using Server As New TestServer
            Server.WritePermission("UcRPTranProcess")
            Server.WriteData("UtilityService", "GetBoBizDate", "2024-03-15")
            ' Each product's pending transactions, as GetMaxRecord counts them: two.
            Dim Pending As New DataTable("GeneralLookUp")
            Pending.Columns.Add("qTrnCode")
            Pending.Rows.Add("RP")
            Pending.Rows.Add("RS")
            Dim Text As New StringWriter
            ' The schema travels with the rows so the table can be read back with its name and its
            ' qTrnCode column.
            Pending.WriteXml(Text, XmlWriteMode.WriteSchema)
            Server.WriteData("UtilityService", "GetLookUpData", Text.ToString())
            ' This answers TranProcessing's r_iDone value, which shows up as the row's Done count.
            Server.WriteData("ProcessingService", "TranProcessing.r_iDone", "2")
            Server.Start()
            Dim Screen As UcRPTranProcess = Server.OpenScreen("UcRPTranProcess")
            ' Index 0 picks the internal run. Row 0 of its grid is Cash Upload, and it is the only
            ' row ticked.
            Screen.CmbIntExt.SelectedIndex = 0
            Screen.GvTranInt.SetRowCellValue(0, "iProcess", 1)

            Using Answers As New ModalAnswers(ModalAnswers.Press(DialogResult.Yes))
                Screen.BtnProcess.PerformClick()
                Assert.Equal("Completed: Transaction process completed.", Answers.Text.Last())
            End Using

            Dim Sent As String = Server.Request("TranProcessing")
            ' CSH and cycle 0 show that the ticked Cash Upload row was the one sent.
            Assert.Contains("v_sProdType = CSH", Sent)
            Assert.Contains("v_iCycle = 0", Sent)
            ' Splitting the journal on the service and method name counts the calls. Exactly one
            ' is expected, since only one row is ticked.
            Assert.Equal(1, Server.Journal.Split({"ProcessingService TranProcessing"}, StringSplitOptions.None).Length - 1)
            Assert.Equal("Cash Upload", Screen.GvTranInt.GetRowCellValue(0, "Item"))
            Assert.Equal("2", Screen.GvTranInt.GetRowCellValue(0, "Total").ToString())
            Assert.Equal("2", Screen.GvTranInt.GetRowCellValue(0, "Done").ToString())
        End Using
    End Sub

    <Fact>
    Public Sub AMappingRowAddedIsSavedWithTheColumnsItsTableRequires()
        Using Server As New TestServer
            Server.WritePermission("UcRPTranProcess")
            Server.WriteData("UtilityService", "GetBoBizDate", "2024-03-15")
            Server.WriteData("UtilityService", "g_dtSysNow", "2024-03-15T10:00:00")
            Server.Start()
            Dim Screen As UcRPTranProcess = Server.OpenScreen("UcRPTranProcess")
            ' The mapping buttons show for the external managers' run.
            Screen.CmbIntExt.SelectedIndex = 1

            ' Click presses the button and hands the dialog it opens to the callback. The actions
            ' are queued with BeginInvoke so they run inside the dialog's own modal loop, where
            ' the queued OK can answer the saved message.
            Dim Said As List(Of String) = Click(Screen.BtnMapCashStockCode,
                Sub(Dialog)
                    Dim Map As FormZALRORENMapCashCPList = Dialog
                    Map.BeginInvoke(Sub()
                                        Map.BtnAdd.PerformClick()
                                        Map.GridViewMap.SetFocusedRowCellValue("qExtMgrCPCode", "EXTCP")
                                        Map.GridViewMap.SetFocusedRowCellValue("qCPCode", "CP1")
                                        Map.GridViewMap.SetFocusedRowCellValue("qStockCode", "CASH")
                                        Map.BtnSave.PerformClick()
                                        Map.Close()
                                    End Sub)
                End Sub, ModalAnswers.Press(DialogResult.OK))

            ' The second text caught is the save message; its title part is not checked.
            Assert.Equal(2, Said.Count)
            Assert.EndsWith(": " & MainMdl.MYLanguage.Str_SuccessfullySaved, Said(1))
            Dim Sent As String = Server.Request("Update_aaDORDAVIOMngExtMapCashCPPdf")
            ' FullCPName and BBGTicker are only checked as present elements. The added row must
            ' carry them, along with KeyInDate from g_dtSysNow and KeyInBy as the test user.
            For Each Column As String In {"<qStockCode>CASH</qStockCode>", "<qExtMgrCPCode>EXTCP</qExtMgrCPCode>", "<qCPCode>CP1</qCPCode>", "<FullCPName", "<BBGTicker",
                                          "<KeyInDate>2024-03-15T10:00:00", "<KeyInBy>" & TestServer.UserID & "</KeyInBy>"}
                Assert.Contains(Column, Sent)
            Next
        End Using
    End Sub

    <Fact>
    Public Sub ARowClickedAfterAnAddedOneTakesTheTyping()
        Using Server As New TestServer
            Server.WritePermission("UcRPTranProcess")
            Server.WriteData("UtilityService", "GetBoBizDate", "2024-03-15")
            Server.WriteRows("CALSAVOGeneralService", "GetaaDORDAVIOMngExtMapCashCPPdf", New PelnoVik.RS_RadarReport.dsCALSAVOGeneral.aaDORDAVIOMngExtMapCashCPPdfDataTable,
                             "qExtMgrCPCode=EXT1;qCPCode=CP1;qStockCode=CASH")
            Server.Start()
            Dim Screen As UcRPTranProcess = Server.OpenScreen("UcRPTranProcess")
            Screen.CmbIntExt.SelectedIndex = 1

            Click(Screen.BtnMapCashStockCode,
                Sub(Dialog)
                    Dim Map As FormZALRORENMapCashCPList = Dialog
                    Map.BeginInvoke(Sub()
                                        ' Row 0 is the loaded EXT1 mapping, and BtnAdd makes row
                                        ' 1. The calls take the grid, the row, the column and the
                                        ' text.
                                        Dim Grid As DataGridView = Map.GridMap.Controls.OfType(Of DataGridView)().First()
                                        Map.BtnAdd.PerformClick()
                                        ClickCellAndType(Grid, 1, 0, "EXT2") : ClickCellAndType(Grid, 1, 1, "CP2") : ClickCellAndType(Grid, 1, 2, "CASH")
                                        ' Clicking back on row 0 has to move the editing there, so
                                        ' CP9 lands on EXT1 while EXT2 keeps CP2.
                                        ClickCellAndType(Grid, 0, 1, "CP9")
                                        ' EndEdit commits the cell still being edited before the
                                        ' save reads the rows.
                                        Grid.EndEdit()
                                        Map.BtnSave.PerformClick()
                                        Map.Close()
                                    End Sub)
                End Sub, ModalAnswers.Press(DialogResult.OK))

            Dim Sent As String = Server.Request("Update_aaDORDAVIOMngExtMapCashCPPdf")
            ' The \s* lets the XML indentation sit between the two elements, which ties each CP
            ' code to its own row.
            Assert.Matches("<qExtMgrCPCode>EXT1</qExtMgrCPCode>\s*<qCPCode>CP9</qCPCode>", Sent)
            Assert.Matches("<qExtMgrCPCode>EXT2</qExtMgrCPCode>\s*<qCPCode>CP2</qCPCode>", Sent)
        End Using
    End Sub

    <Fact>
    Public Sub AMappingChangedAfterADeleteIsSaved()
        Using Server As New TestServer
            Server.WritePermission("UcRPTranProcess")
            Server.WriteData("UtilityService", "GetBoBizDate", "2024-03-15")
            Server.WriteRows("MatchingEngineService", "GetFoCTMMapFundPdf", New PelnoVik.RS_MatchingEngine.DsProGenFo.FoCTMMapFundPdfDataTable,
                             "SourceType=ZALROREN;qExtCode=XF1;qLocalCode=F1", "SourceType=ZALROREN;qExtCode=XF2;qLocalCode=F2")
            Server.Start()
            Dim Screen As UcRPTranProcess = Server.OpenScreen("UcRPTranProcess")
            Screen.CmbIntExt.SelectedIndex = 1

            Click(Screen.BtnMapFundCode,
                Sub(Dialog)
                    Dim Map As FormCTMMapFundList = Dialog
                    Map.BeginInvoke(Sub()
                                        Dim Grid As DataGridView = Map.GridMap.Controls.OfType(Of DataGridView)().First()
                                        ' Clicking XF2's first cell without typing makes row 1
                                        ' current, so Delete removes XF2.
                                        ClickCellAndType(Grid, 1, 0, "")
                                        Map.BtnDelete.Focus()
                                        Map.BtnDelete.PerformClick()
                                        ' the click on XF1's fund code takes the keyboard from the Delete button
                                        Dim Cell As Drawing.Rectangle = Grid.GetCellDisplayRectangle(1, 0, False)
                                        ClickAt(Grid, New Drawing.Point(Cell.Left + 5, Cell.Top + 5))
                                        ' Typing goes to whichever control holds the focus. The F9
                                        ' check below passes only when the click has moved the
                                        ' focus into the grid.
                                        TypeInto(If(Grid.ContainsFocus, Grid, Map.BtnDelete), "F9")
                                        Grid.EndEdit()
                                        Map.BtnSave.PerformClick()
                                        Map.Close()
                                    End Sub)
                End Sub, ModalAnswers.Press(DialogResult.Yes), ModalAnswers.Press(DialogResult.OK))

            Dim Sent As String = Server.Request("UpdateFoCTMMapFundPdf")
            Assert.Contains("<qExtCode>XF1</qExtCode>", Sent)
            Assert.Contains("<qLocalCode>F9</qLocalCode>", Sent)
            ' the deleted mapping goes as deleted: in the diffgram's before images only
            Dim Before As Integer = Sent.IndexOf("<diffgr:before>")
            Assert.True(Before > 0)
            Assert.DoesNotContain("XF2", Sent.Substring(0, Before))
            Assert.Contains("<qExtCode>XF2</qExtCode>", Sent.Substring(Before))
        End Using
    End Sub

End Class
