Imports System.Reflection
Imports ObreRo
Imports Xunit

''' <summary>The withdrawal picker lists the withdrawals; a double-click returns the row's fund, type and amount.</summary>
Public Class FormRSFundWithdrawalListTests

    ''' <summary>
    ''' Focuses the row on the view first, then finds the first DataGridView inside GridMain and
    ''' raises its double-click by invoking Control's protected OnDoubleClick through reflection,
    ''' because that method is not public; any DoubleClick handlers on that grid run with the row
    ''' already focused.
    ''' </summary>
    Private Shared Sub DoubleClick(ByVal Screen As FormRSFundWithdrawalList, ByVal Row As Integer)
        Screen.GridViewMain.FocusedRowHandle = Row
        Dim Grid As DataGridView = Screen.GridMain.Controls.OfType(Of DataGridView)().First()
        GetType(Control).GetMethod("OnDoubleClick", BindingFlags.NonPublic Or BindingFlags.Instance).Invoke(Grid, {EventArgs.Empty})
    End Sub

    ''' <summary>
    ''' Writes the permission and two withdrawals before starting the server: F1 with Generated=NO
    ''' and F2 with Generated=YES, so row 0 and row 1 let the tests cover both cases.
    ''' </summary>
    Private Shared Function Open(ByVal Server As TestServer) As FormRSFundWithdrawalList
        Server.WritePermission("FormRSFundWithdrawalList")
        Server.WriteRows("MelbeVelService", "GetFundWithdrawalList", New PelnoVik.RS_MelbeVel.DsProEqtFo.sp_PoolWithdrawalListDataTable,
            "qFundCode=F1;FundName=Fund One;Type=FUND;GrossProceed=1234.5;Generated=NO",
            "qFundCode=F2;FundName=Fund Two;Type=POOL;GrossProceed=99;Generated=YES")
        Server.Start()
        Return Server.OpenScreen("FormRSFundWithdrawalList")
    End Function

    ''' <summary>
    ''' Row 0 is the withdrawal that is not generated; no modal answers are set up, and its fund,
    ''' type and amount come back through GetResult's ByRef arguments while the screen hides.
    ''' </summary>
    <Fact>
    Public Sub ADoubleClickReturnsTheRow()
        Using Server As New TestServer
            Dim Screen As FormRSFundWithdrawalList = Open(Server)
            Assert.Equal(2, Screen.GridViewMain.RowCount)
            DoubleClick(Screen, 0)
            Dim FundCode As String = "", Type As String = "", Amount As Double
            Screen.GetResult(FundCode, Type, Amount)
            Assert.Equal(("F1", "FUND", 1234.5), (FundCode, Type, Amount))
            Assert.False(Screen.Visible)
        End Using
    End Sub

    <Fact>
    Public Sub AGeneratedWithdrawalIsPickedOnlyAfterAYes()
        Using Server As New TestServer
            Dim Screen As FormRSFundWithdrawalList = Open(Server)
            ' The answers are used in order: the first double-click on the generated row gets No
            ' and the screen stays visible, and the second gets Yes; two prompt texts are recorded
            ' in all.
            Using Answers As New ModalAnswers(ModalAnswers.Press(DialogResult.No), ModalAnswers.Press(DialogResult.Yes))
                DoubleClick(Screen, 1)
                Assert.True(Screen.Visible)
                DoubleClick(Screen, 1)
                Assert.Equal(2, Answers.Text.Count)
            End Using
            Assert.False(Screen.Visible)
            Dim FundCode As String = "", Type As String = "", Amount As Double
            Screen.GetResult(FundCode, Type, Amount)
            Assert.Equal(("F2", "POOL", 99.0), (FundCode, Type, Amount))
        End Using
    End Sub

    ''' <summary>
    ''' After a No and a Close, GetResult leaves the ByRef arguments at the values the test set, "",
    ''' "" and 0, so nothing of row 1 is returned.
    ''' </summary>
    <Fact>
    Public Sub AGeneratedWithdrawalDeclinedIsNotReturned()
        Using Server As New TestServer
            Dim Screen As FormRSFundWithdrawalList = Open(Server)
            Using Answers As New ModalAnswers(ModalAnswers.Press(DialogResult.No))
                DoubleClick(Screen, 1)
            End Using
            Screen.Close()
            Dim FundCode As String = "", Type As String = "", Amount As Double
            Screen.GetResult(FundCode, Type, Amount)
            Assert.Equal(("", "", 0.0), (FundCode, Type, Amount))
        End Using
    End Sub

End Class
