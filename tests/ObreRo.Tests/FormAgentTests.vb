Imports ObreRo
Imports Xunit

''' <summary>"Same as Business Address" copies the business address into the mailing address and locks it.</summary>
Public Class FormAgentTests

    <Fact>
    Public Sub SameAsBusinessAddressCopiesAndLocksTheMailingAddress()
        Using Server As New TestServer
            Server.WritePermission("FormAgent")
            Server.Start()
            Dim Screen As FormAgent = Server.OpenScreen("FormAgent")
            Screen.TxtAddress.Text = "1 Jalan Ampang"
            ' Ticking copies the business address as it stands and disables the mailing field.
            Screen.ChkMailAddress.Checked = True
            Assert.Equal("1 Jalan Ampang", Screen.TxtMailAddress.Text)
            Assert.False(Screen.TxtMailAddress.Enabled)

            ' Unticking restores no earlier value: the mailing field is emptied and made editable
            ' again.
            Screen.ChkMailAddress.Checked = False
            Assert.Equal("", Screen.TxtMailAddress.Text)
            Assert.True(Screen.TxtMailAddress.Enabled)
        End Using
    End Sub

End Class
