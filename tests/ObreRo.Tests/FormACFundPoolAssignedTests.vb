Imports System.Reflection
Imports ObreRo
Imports Xunit

''' <summary>Assigning funds to a pool: search lists the pool's funds, Add puts a fund under the next pool name, Save sends them.</summary>
Public Class FormACFundPoolAssignedTests

    <Fact>
    Public Sub SearchListsThePoolsFundsAndNamesTheNextPool()
        Using Server As New TestServer
            Server.WritePermission("FormACFundPoolAssigned")
            ' Each string is one row of the given table, as column=value pairs separated by
            ' semicolons. These rows answer GetPoolIDPools.
            Server.WriteRows("AssetClassPricingService", "GetPoolIDPools", New PelnoVik.RS_AssetClassPricingService.DsProGenAc.BoAAAACFundPoolAssignedDataTable,
                "qPoolID=P1;PoolIDName=Equity Pool;Pools=CashPool;qFundCode=F1;Description=Cash",
                "qPoolID=P1;PoolIDName=Equity Pool;Pools=Pool2;qFundCode=F2;Description=Second")
            Server.Start()
            Dim Screen As FormACFundPoolAssigned = Server.OpenScreen("FormACFundPoolAssigned")

            Screen.cmbPoolID.EditValue = "P1"
            Screen.btnSearch.PerformClick()
            ' The journal of the GetPoolIDPools request must show the pool ID picked in the combo.
            Assert.Contains("v_sPoolID = P1", Server.Request("GetPoolIDPools"))
            Assert.Equal(2, Screen.gvPoolAssigned.RowCount)
            Assert.Equal("Equity Pool", Screen.txtPoolIDName.Text)
            ' The pool's name comes from the search rows and is locked once the pool is found.
            Assert.False(Screen.txtPoolIDName.Enabled)
            ' The two rows use CashPool and Pool2, so the name offered for the next fund is Pool3,
            ' the row count plus one.
            Assert.Equal("Pool3", Screen.txtPoolName.Text)
        End Using
    End Sub

    <Fact>
    Public Sub FundsAddedToASearchedPoolAreSavedWithItsFunds()
        Using Server As New TestServer
            Server.WritePermission("FormACFundPoolAssigned")
            Server.WriteRows("AssetClassPricingService", "GetPoolIDPools", New PelnoVik.RS_AssetClassPricingService.DsProGenAc.BoAAAACFundPoolAssignedDataTable,
                "qPoolID=P1;PoolIDName=Equity Pool;Pools=CashPool;qFundCode=F1;Description=Cash")
            ' The first entry is the answer of AssignFundToPool. The second gives its r_sMesg
            ' argument, and that text shows up in the message after the save.
            Server.WriteData("AssetClassPricingService", "AssignFundToPool", "true")
            Server.WriteData("AssetClassPricingService", "AssignFundToPool.r_sMesg", "3 funds assigned")
            Server.Start()
            Dim Screen As FormACFundPoolAssigned = Server.OpenScreen("FormACFundPoolAssigned")
            Screen.cmbPoolID.EditValue = "P1"
            Screen.btnSearch.PerformClick()

            ' The searched row uses CashPool, so F2 is added under Pool2 and F3 under Pool3.
            For Each Code As String In {"F2", "F3"}
                Screen.cmbFundCode.EditValue = Code
                Screen.txtPoolDesc.Text = "Fund " & Code
                ' An Add that passes validation must show no message at all.
                Assert.Empty(Click(Screen.btnAdd))
            Next
            Assert.Equal(3, Screen.gvPoolAssigned.RowCount)

            ' The save answers with one OK message, made of the screen's prefix and the r_sMesg
            ' text that the server sends back.
            Assert.Equal({"Assign Fund to Pool: 3 funds assigned"}, Click(Screen.btnSave, ModalAnswers.Press(DialogResult.OK)))
            Dim Sent As String = Server.Request("AssignFundToPool")
            ' Pools directly followed by qFundCode in the sent request ties each added fund to the
            ' pool name it got.
            Assert.Contains("<Pools>Pool2</Pools>" & vbLf & "<qFundCode>F2</qFundCode>", Sent)
            Assert.Contains("<Pools>Pool3</Pools>" & vbLf & "<qFundCode>F3</qFundCode>", Sent)
        End Using
    End Sub

    <Fact>
    Public Sub ANewPoolIDGetsTheFundsAssigned()
        Using Server As New TestServer
            Server.WritePermission("FormACFundPoolAssigned")
            Server.WriteData("AssetClassPricingService", "AssignFundToPool", "true")
            Server.WriteData("AssetClassPricingService", "AssignFundToPool.r_sMesg", "1 fund assigned")
            Server.Start()
            Dim Screen As FormACFundPoolAssigned = Server.OpenScreen("FormACFundPoolAssigned")

            ' A pool ID that the back end doesn't know is created after a Yes.
            Using Answers As New ModalAnswers(ModalAnswers.Press(DialogResult.Yes))
                Screen.cmbPoolID.Text = "P9"
                Dim Typed As TextBox = Screen.cmbPoolID.Controls.OfType(Of TextBox)().First()
                ' Setting Text does not raise Leave, so OnLeave is called on the combo's inner
                ' text box, as if the user had left it.
                GetType(Control).GetMethod("OnLeave", BindingFlags.NonPublic Or BindingFlags.Instance).Invoke(Typed, {EventArgs.Empty})
            End Using
            ' The lookup of the typed ID is sent with % around it.
            Assert.Contains("v_sPoolID = %P9%", Server.Request("GetPoolID"))
            ' The list now holds the new ID alone; the user picks it.
            Screen.cmbPoolID.EditValue = "P9"
            ' A new ID has no funds yet, so its first fund is offered the name CashPool. Search
            ' stays disabled for it.
            Assert.Equal("CashPool", Screen.txtPoolName.Text)
            Assert.False(Screen.btnSearch.Enabled)

            Screen.txtPoolIDName.Text = "Income Pool"
            Screen.cmbFundCode.EditValue = "F3"
            Screen.txtPoolDesc.Text = "Third"
            Screen.btnAdd.PerformClick()
            Assert.Equal(1, Screen.gvPoolAssigned.RowCount)
            ' With one row added under CashPool, the next fund is offered Pool2.
            Assert.Equal("Pool2", Screen.txtPoolName.Text)

            Using Answers As New ModalAnswers(ModalAnswers.Press(DialogResult.OK))
                Screen.btnSave.PerformClick()
                Assert.Equal({"Assign Fund to Pool: 1 fund assigned"}, Answers.Text)
            End Using
            Dim Sent As String = Server.Request("AssignFundToPool")
            ' The request carries the new ID, the name typed for it and the pool name its first
            ' fund got.
            Assert.Contains("<qPoolID>P9</qPoolID>", Sent)
            Assert.Contains("<PoolIDName>Income Pool</PoolIDName>", Sent)
            Assert.Contains("<Pools>CashPool</Pools>", Sent)
            Assert.Contains("<qFundCode>F3</qFundCode>", Sent)
        End Using
    End Sub

    <Fact>
    Public Sub AFundWithoutDescriptionIsNotAdded()
        Using Server As New TestServer
            Server.WritePermission("FormACFundPoolAssigned")
            Server.Start()
            Dim Screen As FormACFundPoolAssigned = Server.OpenScreen("FormACFundPoolAssigned")
            Screen.cmbPoolID.EditValue = "P1"
            Screen.txtPoolIDName.Text = "Equity Pool"
            Screen.txtPoolName.Text = "CashPool"
            Screen.cmbFundCode.EditValue = "F3"
            Using Answers As New ModalAnswers(ModalAnswers.Press(DialogResult.OK))
                Screen.btnAdd.PerformClick()
                ' With no description typed, Add answers with the validation failure message and
                ' adds no row.
                Assert.Equal({"Error: " & MainMdl.MYLanguage.Str_ValidateFail}, Answers.Text)
            End Using
            Assert.Equal(0, Screen.gvPoolAssigned.RowCount)
        End Using
    End Sub

    ''' <summary>
    ''' A successful save leaves nothing pending. The first save's messages are ignored, and the
    ''' second save must report that there is no data to save.
    ''' </summary>
    <Fact>
    Public Sub AfterASaveAnotherSaveSaysThereIsNothingToSave()
        Using Server As New TestServer
            Server.WritePermission("FormACFundPoolAssigned")
            Server.WriteRows("AssetClassPricingService", "GetPoolIDPools", New PelnoVik.RS_AssetClassPricingService.DsProGenAc.BoAAAACFundPoolAssignedDataTable,
                "qPoolID=P1;PoolIDName=Equity Pool;Pools=CashPool;qFundCode=F1;Description=Cash")
            Server.WriteData("AssetClassPricingService", "AssignFundToPool", "true")
            Server.Start()
            Dim Screen As FormACFundPoolAssigned = Server.OpenScreen("FormACFundPoolAssigned")
            Screen.cmbPoolID.EditValue = "P1"
            Screen.btnSearch.PerformClick()
            Click(Screen.btnSave, ModalAnswers.Press(DialogResult.OK))

            Assert.Equal({"Assign Fund to Pool: " & MainMdl.MYLanguage.Str_NoDataToSave}, Click(Screen.btnSave, ModalAnswers.Press(DialogResult.OK)))
        End Using
    End Sub

    <Fact>
    Public Sub ARefusedSaveShowsWhyAndKeepsTheRows()
        Using Server As New TestServer
            Server.WritePermission("FormACFundPoolAssigned")
            Server.WriteRows("AssetClassPricingService", "GetPoolIDPools", New PelnoVik.RS_AssetClassPricingService.DsProGenAc.BoAAAACFundPoolAssignedDataTable,
                "qPoolID=P1;PoolIDName=Equity Pool;Pools=CashPool;qFundCode=F1;Description=Cash")
            Server.WriteData("AssetClassPricingService", "AssignFundToPool", "false")
            Server.WriteData("AssetClassPricingService", "AssignFundToPool.r_sMesg", "F2 is in another pool")
            Server.Start()
            Dim Screen As FormACFundPoolAssigned = Server.OpenScreen("FormACFundPoolAssigned")
            Screen.cmbPoolID.EditValue = "P1"
            Screen.btnSearch.PerformClick()
            Screen.cmbFundCode.EditValue = "F2"
            Screen.txtPoolDesc.Text = "Second"
            Assert.Empty(Click(Screen.btnAdd))

            ' A false answer shows the server's r_sMesg text after "Error: ".
            Assert.Equal({"Error: F2 is in another pool"}, Click(Screen.btnSave, ModalAnswers.Press(DialogResult.OK)))
            ' The grid still holds both rows, F1 from the search and F2 from the Add, after the
            ' refused save.
            Assert.Equal(2, Screen.gvPoolAssigned.RowCount)
        End Using
    End Sub

    <Fact>
    Public Sub AFundAddedEmptiesTheFundCodeSoTheNextNeedsOne()
        Using Server As New TestServer
            Server.WritePermission("FormACFundPoolAssigned")
            Server.WriteRows("AssetClassPricingService", "GetPoolIDPools", New PelnoVik.RS_AssetClassPricingService.DsProGenAc.BoAAAACFundPoolAssignedDataTable,
                "qPoolID=P1;PoolIDName=Equity Pool;Pools=CashPool;qFundCode=F1;Description=Cash")
            Server.Start()
            Dim Screen As FormACFundPoolAssigned = Server.OpenScreen("FormACFundPoolAssigned")
            Screen.cmbPoolID.EditValue = "P1"
            Screen.btnSearch.PerformClick()
            Screen.cmbFundCode.EditValue = "F2"
            Screen.txtPoolDesc.Text = "Second"
            Assert.Empty(Click(Screen.btnAdd))

            Screen.txtPoolDesc.Text = "Third"
            ' The Add of F2 emptied the fund code. A second Add with only a description must
            ' therefore fail validation, and the row count stays at 2.
            Assert.Equal({"Error: " & MainMdl.MYLanguage.Str_ValidateFail}, Click(Screen.btnAdd, ModalAnswers.Press(DialogResult.OK)))
            Assert.Equal(2, Screen.gvPoolAssigned.RowCount)
        End Using
    End Sub

End Class
