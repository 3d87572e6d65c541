Imports ObreRo
Imports Xunit

''' <summary>
''' The unit trust order listing: List asks for the fund's orders of the trade date in the listing's
''' statuses and shows their type and status; an order is handed back by Edit, and in the cancel
''' listing the checked orders are cancelled.
''' </summary>
Public Class FormUTFFoTrnListingTests

    ''' <summary>
    ''' Sets the business date to 2024-03-29 and writes three transactions: 101 and 102 both belong
    ''' to order O1 (UP and US), and 103 belongs to O2, with Uploaded O, F and X. The listing type
    ''' goes in as the permission's third argument, and List is pressed before the screen is
    ''' returned.
    ''' </summary>
    Private Shared Function OpenListed(ByVal Server As TestServer, ByVal ListingType As String) As FormUTFFoTrnListing
        Server.WriteData("UtilityService", "GetBoBizDate", "2024-03-29")
        Server.WriteRows("DrabeTixService", "GetFOUTFTrnByFundNDateNStatus", New PelnoVik.RS_DrabeTix.DsProUTFFo.FoUTFPositionTrnDataTable,
            "qUTFTrnID=101;qUTFOrderID=O1;qTrnCode=UP;qFundCode=F1;Uploaded=O",
            "qUTFTrnID=102;qUTFOrderID=O1;qTrnCode=US;qFundCode=F1;Uploaded=F",
            "qUTFTrnID=103;qUTFOrderID=O2;qTrnCode=UP;qFundCode=F2;Uploaded=X")
        Server.WritePermission("FormUTFFoTrnListing", "", ListingType)
        Server.Start()
        Dim Screen As FormUTFFoTrnListing = Server.OpenScreen("FormUTFFoTrnListing")
        Screen.btnList.PerformClick()
        Return Screen
    End Function

    <Fact>
    Public Sub ListsTheOrdersAndEditHandsOneBack()
        Using Server As New TestServer
            ' The "O" listing asks for status O only, with %% as the fund and the business date as
            ' the trade date. Row 1 (US, F) shows as SELL and Filled, and row 2 (X) shows as
            ' Error.
            Dim Screen As FormUTFFoTrnListing = OpenListed(Server, "O")
            Dim Sent As String = Server.Request("GetFOUTFTrnByFundNDateNStatus")
            Assert.Contains("v_sFundCode = %%", Sent)
            Assert.Contains("v_dtTradeDate = 2024-03-29T00:00:00", Sent)
            Assert.Contains("v_sUploaded = O", Sent)
            Assert.Equal(3, Screen.gvUTFFO.RowCount)
            Assert.Equal("SELL", Screen.gvUTFFO.GetRowCellValue(1, "TrnType"))
            Assert.Equal("Filled", Screen.gvUTFFO.GetRowCellValue(1, "Status"))
            Assert.Equal("Error", Screen.gvUTFFO.GetRowCellValue(2, "Status"))

            ' Row 2 is transaction 103, so Edit must hand back its order O2 and dispose the
            ' screen.
            Screen.gvUTFFO.FocusedRowHandle = 2
            Screen.btnEdit.PerformClick()
            Dim OrderID As String = Nothing
            Screen.GetUTFFoOrderID(OrderID)
            Assert.Equal("O2", OrderID)
            Assert.True(Screen.IsDisposed)
        End Using
    End Sub

    <Fact>
    Public Sub CancelSendsEveryTransactionOfTheCheckedOrders()
        Using Server As New TestServer
            Server.WriteData("DrabeTixService", "CancelFOUTFTrn", "true")
            ' The "C" listing asks for all three statuses, joined as O|F|X.
            Dim Screen As FormUTFFoTrnListing = OpenListed(Server, "C")
            Assert.Contains("v_sUploaded = O|F|X", Server.Request("GetFOUTFTrnByFundNDateNStatus"))

            ' Nothing checked: nothing is cancelled.
            Screen.btnCancel.PerformClick()
            Assert.Equal("", Server.Request("CancelFOUTFTrn"))

            ' Checking one transaction of order O1 checks the other one too.
            Screen.gvUTFFO.FocusedRowHandle = 0
            ' Selecting row 0 also selects row 1, since both belong to O1; Where drops negative
            ' handles, which the grid uses for group rows.
            Screen.gvUTFFO.SelectRow(0)
            Assert.Equal({0, 1}, Screen.gvUTFFO.GetSelectedRows().Where(Function(Row) Row >= 0))
            Using Answers As New ModalAnswers(ModalAnswers.Press(DialogResult.OK))
                Screen.btnCancel.PerformClick()
                Assert.Equal({"Cancel Trade: Trade Cancelled"}, Answers.Text)
            End Using
            ' Both transactions of O1 go out in one request, joined by '|', and the grid is empty
            ' after the cancel.
            Assert.Contains("v_sUTFTrnID = 101|102", Server.Request("CancelFOUTFTrn"))
            Assert.Equal(0, Screen.gvUTFFO.RowCount)
        End Using
    End Sub

End Class
