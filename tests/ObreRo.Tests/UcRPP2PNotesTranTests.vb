Imports ObreRo
Imports Xunit

''' <summary>The P2P notes transaction entry: cost, net proceed and daily profit, and the save.</summary>
Public Class UcRPP2PNotesTranTests
    Implements IDisposable

    ''' <summary>
    ''' xUnit builds a new instance of the class for each test, so each test gets its own server,
    ''' which Dispose shuts down afterwards.
    ''' </summary>
    Private ReadOnly Server As New TestServer

    Public Sub Dispose() Implements IDisposable.Dispose
        Server.Dispose()
    End Sub

    ''' <summary>
    ''' Canned answers have to be written before Start. Both tests rely on the note row's coupon of
    ''' 5 and its last coupon date of 15 January, and the save sends that date as v_dtLCD.
    ''' </summary>
    Private Function OpenScreen() As UcRPP2PNotesTran
        Server.WritePermission("UcRPP2PNotesTran")
        Server.WriteData("UtilityService", "GetBoBizDate", "2024-03-29")
        ' The fund's FX source and the note's coupon.
        Server.WriteData("UtilityService", "GetDesc", "5")
        Server.WriteData("UtilityService", "GetExchangeRate", "1")
        Server.WriteRows("CALSAVOBondService", "GetBndSecuritysByStockCodeView", New PelnoVik.RS_CALSAVOBond.dsCALSAVOBond.viewaaBNDSecurityCALSAVODataTable,
                         "Coupon=5;LCD=2024-01-15;NCD=2024-07-15")
        Server.Start()
        Return Server.OpenScreen("UcRPP2PNotesTran")
    End Function

    <Fact>
    Public Sub SaveSendsTheNoteWithItsCostNetProceedAndDailyProfit()
        Dim Screen = OpenScreen()

        Screen.cmbFundCode.SetMyValue("FUND01")
        Screen.cmbStockCode.SetMyValue("P2P01")
        Screen.cmbCPCode.SetMyValue("CP01")
        Screen.TxtUnit.Text = "100000"
        Screen.TxtPrice.Text = "98.5"
        Screen.TxtExpenses.Text = "25"

        ' The expected figures agree with this arithmetic: the cost is 100000 units at 98.5 per
        ' 100, which is 98500. The net proceed is that cost plus the 25 of expenses, with the
        ' opposite sign. The 13.7 agrees with a coupon of 5 on 100000 spread over 365 days
        ' (13.698).
        Assert.Equal(98500D, CDec(Screen.txtCost.Text))
        Assert.Equal(-98525D, CDec(Screen.txtSCNetProceed.Text))
        Assert.Equal(13.7D, CDec(Screen.txtDailyProfit.Text))

        ' The two OK presses answer the save confirmation and then the done message, in that
        ' order.
        Using Answers As New ModalAnswers(ModalAnswers.Press(DialogResult.OK), ModalAnswers.Press(DialogResult.OK))
            Screen.BtnSave.PerformClick()
            Assert.Equal({"Confirm Saving: Would you like to continue save?", "Multipurpose Transaction: Done"}, Answers.Text)
        End Using
        Dim Sent As String = Server.Request("AddBNDP2PTrn")
        ' The request holds its parameters as "name = value" lines, so each pair is checked as a
        ' substring.
        For Each Value In {"v_sFund = FUND01", "v_sStock = P2P01", "v_dUnit = 100000", "v_dAmount = -98525", "v_dCost = 98500", "v_dDailyProfit = 13.7", "v_sCPCode = CP01", "v_dtLCD = 2024-01-15T00:00:00"}
            Assert.Contains(Value, Sent)
        Next
        ' The screen starts again for the next note.
        Assert.Equal(0D, CDec(Screen.TxtUnit.Text))
    End Sub

    <Fact>
    Public Sub ASaleTypedWithALeadingMinusGetsTheFiguresOfItsNegativeUnit()
        Dim Screen = OpenScreen()
        Screen.TxtPrice.Text = "98.5"

        ' the unit is typed over as the keyboard sends it
        Dim Unit As TextBox = Screen.TxtUnit.Controls.OfType(Of TextBox)().Single()
        Unit.SelectAll()
        TypeInto(Unit, "-50000")

        ' A sale flips the signs: the cost is −49250 (50000 units at 98.5 per 100), the net
        ' proceed is +49250 with no expenses, and there is no daily profit.
        Assert.Equal(-50000D, Screen.TxtUnit.EditValue)
        Assert.Equal(-49250D, CDec(Screen.txtCost.Text))
        Assert.Equal(49250D, CDec(Screen.txtSCNetProceed.Text))
        Assert.Equal(0D, CDec(Screen.txtDailyProfit.Text))
    End Sub

End Class
