Imports ObreRo
Imports Xunit

''' <summary>
''' The holiday calendar: Load marks the public and common holidays of the chosen country, state and
''' year; a click on a day adds a holiday in the Public or Common mode and deletes one in the Clear
''' modes.
''' </summary>
Public Class UCHolidayTests

    ''' <summary>
    ''' Day cells are named Pic_&lt;month&gt;_&lt;day&gt; and sit directly in PnlDay. Single throws
    ''' on none or several, so a reload must leave exactly one cell per day.
    ''' </summary>
    Private Shared Function Day(ByVal Screen As UCHoliday, ByVal Month As Integer, ByVal DayOfMonth As Integer) As DevExpress.XtraEditors.PictureEdit
        Return Screen.PnlDay.Controls.Find("Pic_" & Month & "_" & DayOfMonth, False).Single()
    End Function

    ''' <summary>
    ''' Calls the handler directly with a left click at (5, 5), without sending real mouse messages.
    ''' </summary>
    Private Shared Sub Click(ByVal Screen As UCHoliday, ByVal Cell As DevExpress.XtraEditors.PictureEdit)
        Screen.Pic_MouseClick(Cell, New MouseEventArgs(MouseButtons.Left, 1, 5, 5, 0))
    End Sub

    ''' <summary>
    ''' The common holiday's date has no year. The test expects the value "2512" on month 12, day
    ''' 25. The screen is loaded with the same country and state as the public holiday row.
    ''' </summary>
    Private Shared Function OpenLoaded(ByVal Server As TestServer) As UCHoliday
        Server.WritePermission("UCHoliday")
        Server.WriteRows("CALSAVOCommonService", "GetHoliday", New PelnoVik.RS_CALSAVOCommon.dsCALSAVOCommon.aaDORDAVIOHolidayCalsavoDataTable,
            "qHolidayCodeID=1;HolidayDesc=Founders Day;qStateID=KL;qCountryID=MY;HolidayDate=2024-03-15")
        Server.WriteRows("CALSAVOCommonService", "GetCommonHoliday", New PelnoVik.RS_CALSAVOCommon.dsCALSAVOCommon.aaDORDAVIOCommonHolidayCalsavoDataTable,
            "qComHolidayID=1;ComHolidayDesc=Christmas;ComHolidayDate=2512;qCountryID=MY")
        Server.Start()
        Dim Screen As UCHoliday = Server.OpenScreen("UCHoliday")
        ' The choices must be set before Load, because Load sends them as its request values.
        Screen.CmbCountryID.EditValue = "MY"
        Screen.CmbState.EditValue = "KL"
        Screen.NumYear.Value = 2024
        Screen.BtnLoad.PerformClick()
        Return Screen
    End Function

    <Fact>
    Public Sub LoadMarksTheHolidaysAndAPublicClickAddsOne()
        Using Server As New TestServer
            Dim Screen As UCHoliday = OpenLoaded(Server)
            ' Request returns the last GetHoliday values one per line. The UserName header line is
            ' removed so the remaining order can be compared.
            Assert.Equal("CountryID = MY" & vbLf & "StateID = KL" & vbLf & "Year = 2024", Server.Request("GetHoliday").Replace("(header) UserName = " & TestServer.UserID & vbLf, ""))
            Assert.Equal(UCHoliday.HolidayType.PublicHoliday, CType(Day(Screen, 3, 15).Tag, UCHoliday.HolidayType))
            Assert.Equal("Founders Day", Day(Screen, 3, 15).ToolTip)
            Assert.Equal(UCHoliday.HolidayType.CommonHoliday, CType(Day(Screen, 12, 25).Tag, UCHoliday.HolidayType))
            ' A day with no row from either list still gets the WeekHoliday tag.
            Assert.Equal(UCHoliday.HolidayType.WeekHoliday, CType(Day(Screen, 3, 16).Tag, UCHoliday.HolidayType))

            Screen.BtnPublic.Checked = True
            ' The answer runs from the timer inside the dialog's own loop, filling the description
            ' and pressing OK on the FormHolidayInfo the click opens.
            Using Answers As New ModalAnswers(Sub(Dialog)
                                                   CType(Dialog, FormHolidayInfo).TxtDescription.Text = "Labour Day"
                                                   CType(Dialog, FormHolidayInfo).BtnOK.PerformClick()
                                               End Sub)
                Click(Screen, Day(Screen, 5, 1))
            End Using
            ' The date is sent with a midnight time, and its year comes from NumYear.
            Dim Sent As String = Server.Request("AddPublicHoliday")
            Assert.Contains("CountryID = MY" & vbLf & "StateID = KL" & vbLf & "HolidayDate = 2024-05-01T00:00:00" & vbLf & "Description = Labour Day", Sent)
            ' The tag changes without another Load, so the screen updates the cell itself after
            ' the add.
            Assert.Equal(UCHoliday.HolidayType.PublicHoliday, CType(Day(Screen, 5, 1).Tag, UCHoliday.HolidayType))
        End Using
    End Sub

    <Fact>
    Public Sub AClickOnAHolidayDeletesItOnlyInItsClearMode()
        Using Server As New TestServer
            Dim Screen As UCHoliday = OpenLoaded(Server)

            ' In the Public mode a day that is a public holiday already asks nothing and sends nothing.
            Screen.BtnPublic.Checked = True
            ' With no answers queued, any window would be cancelled and still listed in Text. An
            ' empty Text proves no window opened.
            Using Answers As New ModalAnswers()
                Click(Screen, Day(Screen, 3, 15))
                Assert.Empty(Answers.Text)
            End Using
            ' Clear Common leaves a public holiday alone.
            Screen.BtnClearCommon.Checked = True
            ' No ModalAnswers is active here. If a window opened, nothing would answer it, so the
            ' test depends on none appearing.
            Click(Screen, Day(Screen, 3, 15))
            Assert.DoesNotContain("AddPublicHoliday", Server.Journal)
            Assert.DoesNotContain("DeleteCommonHoliday", Server.Journal)

            Screen.BtnClearPublic.Checked = True
            ' Yes confirms the delete question the Clear Public click asks.
            Using Answers As New ModalAnswers(ModalAnswers.Press(DialogResult.Yes))
                Click(Screen, Day(Screen, 3, 15))
            End Using
            Assert.Contains("CountryID = MY" & vbLf & "StateID = KL" & vbLf & "HolidayDate = 2024-03-15T00:00:00", Server.Request("DeletePublicHoliday"))
            ' After the delete the tag is 0, not WeekHoliday.
            Assert.Equal(0, CInt(Day(Screen, 3, 15).Tag))
        End Using
    End Sub

    <Fact>
    Public Sub ARightClickOnAHolidayJustAddedShowsItsDescription()
        Using Server As New TestServer
            Dim Screen As UCHoliday = OpenLoaded(Server)
            Screen.BtnCommon.Checked = True
            ' The right click later reads this description, which was added locally and not
            ' reloaded from the server.
            Using Answers As New ModalAnswers(Sub(Dialog)
                                                   CType(Dialog, FormHolidayInfo).TxtDescription.Text = "Labour Day"
                                                   CType(Dialog, FormHolidayInfo).BtnOK.PerformClick()
                                               End Sub)
                Click(Screen, Day(Screen, 5, 1))
            End Using

            Dim Shown As String = Nothing
            Using Answers As New ModalAnswers(Sub(Dialog)
                                                   Shown = CType(Dialog, FormHolidayInfo).TxtDescription.Text
                                                   Dialog.DialogResult = DialogResult.Cancel
                                               End Sub)
                ' A right button click opens the dialog showing the day's description. Cancel
                ' closes it without a change.
                Screen.Pic_MouseClick(Day(Screen, 5, 1), New MouseEventArgs(MouseButtons.Right, 1, 5, 5, 0))
            End Using
            Assert.Equal("Labour Day", Shown)
        End Using
    End Sub

    <Fact>
    Public Sub ACancelledDescriptionAddsNothing()
        Using Server As New TestServer
            Dim Screen As UCHoliday = OpenLoaded(Server)
            Screen.BtnCommon.Checked = True
            ' Cancel on the description dialog must stop the add before any request is sent.
            Using Answers As New ModalAnswers(ModalAnswers.Press(DialogResult.Cancel))
                Click(Screen, Day(Screen, 5, 1))
            End Using
            Assert.DoesNotContain("AddCommonHoliday", Server.Journal)
            Assert.Equal(0, CInt(Day(Screen, 5, 1).Tag))
        End Using
    End Sub

    <Fact>
    Public Sub AnotherCountryChosenAfterLoadLocksTheDaysUntilTheNextLoad()
        Using Server As New TestServer
            Dim Screen As UCHoliday = OpenLoaded(Server)
            Assert.True(Screen.PnlDay.Enabled)
            ' Changing the country after a load disables the day panel, so stale days cannot be
            ' clicked.
            Screen.CmbCountryID.EditValue = "SG"
            Assert.False(Screen.PnlDay.Enabled)
        End Using
    End Sub

    <Fact>
    Public Sub ALoadAgainDisposesTheDaysItReplaces()
        Using Server As New TestServer
            Dim Screen As UCHoliday = OpenLoaded(Server)
            Dim Old As DevExpress.XtraEditors.PictureEdit = Day(Screen, 3, 15)
            ' A second Load rebuilds the cells. The old one is disposed, and Day now finds its
            ' replacement.
            Screen.BtnLoad.PerformClick()
            Assert.True(Old.IsDisposed)
            Assert.Equal(UCHoliday.HolidayType.PublicHoliday, CType(Day(Screen, 3, 15).Tag, UCHoliday.HolidayType))
        End Using
    End Sub

End Class
