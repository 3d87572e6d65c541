' A year-at-a-glance holiday editor: a grid of twelve month rows by 31 day cells, where each
' cell's Tag holds a sum of HolidayType flags and its image is chosen from that sum. The country
' and state lookups fill on demand through ModClientUtility.QuickCMBLoad, and the state list is
' filtered by the chosen country. Load validates the inputs, rebuilds the grid with CreateGrid
' (which marks weekends), and then LoadGridData adds common and public holidays from
' CALSAVOCommonService. Changing the year, country or state disables the day cells until Load runs
' again. One of four exclusive toggle buttons decides what a left click on a cell adds or deletes,
' and each change goes to the service before the cell's Tag and image are updated.
Imports PelnoVik.FendarenServices
Imports PelnoVik.RS_CALSAVOCommon
Imports FendarenControls
Imports DevExpress.XtraEditors

Public Class UCHoliday

    ''' <summary>
    ''' Values are distinct powers of two, so a cell's Tag can hold any mix of them as a sum from 0
    ''' to 7, which Contain and SetPicImage decode.
    ''' </summary>
    Public Enum HolidayType As Integer
        PublicHoliday = 1
        CommonHoliday = 2
        WeekHoliday = 4
    End Enum
    ''' <summary>
    ''' Raised with short progress text ("Loading ...", "Ready" or an error message) for the host to
    ''' display.
    ''' </summary>
    Public Delegate Sub StatusEventHandler(ByVal Str As String)
    Public Event Status As StatusEventHandler

    Public Sub New()
        InitializeComponent()
        ' Both lookups share the two handlers below, which branch on the control's name.
        AddHandler CmbCountryID.ButtonPressed, AddressOf CmbControl_ButtonPressed
        AddHandler CmbState.ButtonPressed, AddressOf CmbControl_ButtonPressed
        AddHandler CmbCountryID.ProcessNewValue, AddressOf CmbControl_ProcessNewValue
        AddHandler CmbState.ProcessNewValue, AddressOf CmbControl_ProcessNewValue
    End Sub

#Region " Combo Box Item "


    ''' <summary>
    ''' Fills a lookup's list through QuickCMBLoad and picks the data source by the control's
    ''' upper-cased name; v_sKey is typed text to search for, or Nothing to load without it. Any
    ''' other control name does nothing.
    ''' </summary>
    Private Sub LoadCMB(ByVal v_ObjCmb As LookUpEdit, Optional ByVal v_sKey As String = Nothing)
        Try
            Select Case UCase(v_ObjCmb.Name)
                Case "CMBCOUNTRYID"
                    ModClientUtility.QuickCMBLoad("COUNTRYSDF", v_ObjCmb, v_sKey, Nothing, Nothing, Nothing, Nothing, 0, 0)
                Case "CMBSTATE"
                    ' The state list is narrowed by the country's current EditValue; both callers
                    ' refuse to get here while no country is chosen, since ToString on an empty
                    ' EditValue would throw.
                    ModClientUtility.QuickCMBLoad("STATESDF", v_ObjCmb, v_sKey, CmbCountryID.EditValue.ToString, Nothing, Nothing, Nothing, 0, 0)
            End Select
        Catch ex As Exception
            ' Exceptions go to the "PresentationPolicy" handling policy and are rethrown only when
            ' the policy asks for it.
            If Microsoft.Practices.EnterpriseLibrary.ExceptionHandling.ExceptionPolicy.HandleException(ex, "PresentationPolicy") Then
                Throw
            End If
        End Try

    End Sub

    ''' <summary>
    ''' Runs when a lookup's ellipsis button is pressed: loads the full list, then opens the
    ''' drop-down. Other button kinds are ignored.
    ''' </summary>
    Private Sub CmbControl_ButtonPressed(ByVal sender As Object, ByVal e As DevExpress.XtraEditors.Controls.ButtonPressedEventArgs)
        Try
            If e.Button.Kind = DevExpress.XtraEditors.Controls.ButtonPredefines.Ellipsis Then
                Select Case UCase(sender.Name)
                    Case "CMBSTATE"
                        ' State depends on country, so the load is refused with a warning while no
                        ' country is chosen.
                        If CmbCountryID.EditValue = Nothing Then
                            MessageBox.Show("Please select Country first.", "Invalid Country", MessageBoxButtons.OK, MessageBoxIcon.Exclamation)
                            Exit Sub
                        End If
                End Select
                LoadCMB(sender)
                sender.ShowPopup()
            End If
        Catch ex As Exception
            If Microsoft.Practices.EnterpriseLibrary.ExceptionHandling.ExceptionPolicy.HandleException(ex, "PresentationPolicy") Then
                Throw
            End If
        End Try

    End Sub

    ''' <summary>
    ''' Runs when typed text matches no list item: the list is reloaded with that text as the key
    ''' and reopened so the user can pick a match. Empty text does nothing.
    ''' </summary>
    Private Sub CmbControl_ProcessNewValue(ByVal sender As Object, ByVal e As DevExpress.XtraEditors.Controls.ProcessNewValueEventArgs)
        Try
            If sender.Text <> Nothing Then
                Select Case UCase(sender.Name)
                    Case "CMBSTATE"
                        If CmbCountryID.EditValue = Nothing Then
                            MessageBox.Show("Please select Country first.", "Invalid Country", MessageBoxButtons.OK, MessageBoxIcon.Exclamation)
                            Exit Sub
                        End If
                End Select
                LoadCMB(sender, sender.text)
                sender.ShowPopup()
            End If
        Catch ex As Exception
            If Microsoft.Practices.EnterpriseLibrary.ExceptionHandling.ExceptionPolicy.HandleException(ex, "PresentationPolicy") Then
                Throw
            End If
        End Try

    End Sub


#End Region

    ''' <summary>
    ''' Tests whether flag Param is set in Value by writing Value in binary and reading the digit at
    ''' Param's bit position from the right. Example: Value 6 gives "110", and Param WeekHoliday (4)
    ''' gives index 2, so character 3-2-1 = 0 is read, "1", and the result is True; Param
    ''' PublicHoliday (1) reads character 2, "0", so False.
    ''' </summary>
    Public Function Contain(ByVal Value As HolidayType, ByVal Param As HolidayType) As Boolean
        Try
            Dim Valueb As String = Convert.ToString(CInt(Value), 2)
            ' Math.Log returns a Double, which is rounded on assignment to the Integer bit index,
            ' so the flags 1, 2 and 4 give 0, 1 and 2.
            Dim iIndex As Integer = Math.Log(CInt(Param), 2)

            ' A binary string no longer than the index means the bit lies above the highest set
            ' bit, so the flag is clear; e.g. Value 2 ("10") with Param 4 (index 2) returns False
            ' here.
            If Len(Valueb) > iIndex Then
                If (Valueb.Substring(Len(Valueb) - iIndex - 1, 1) = "1") Then
                    Return True
                Else
                    Return False
                End If
            Else
                Return False
            End If

        Catch ex As Exception
            If Microsoft.Practices.EnterpriseLibrary.ExceptionHandling.ExceptionPolicy.HandleException(ex, "PresentationPolicy") Then
                Throw
            End If
        End Try

    End Function

    ''' <summary>
    ''' Rebuilds the calendar from scratch for the year in NumYear: disposes the old controls, then
    ''' lays out one cell and weekday label per month and day, a month label per row and a day
    ''' number per column.
    ''' </summary>
    Public Sub CreateGrid()
        Try
            Me.Cursor = Cursors.WaitCursor
            '' Load and init Grid

            ' Clear only removes the cells and labels, so the old ones are disposed first.
            For Each Pnl As Control In New Control() {PnlDay, PnlLeft, PnlTop}
                ' Goes backwards because disposing a child removes it from its parent's
                ' collection, which would shift the indexes under a forward loop.
                For iCtl As Integer = Pnl.Controls.Count - 1 To 0 Step -1
                    Pnl.Controls(iCtl).Dispose()
                Next
            Next
            PnlDay.Controls.Clear()
            PnlLeft.Controls.Clear()
            PnlTop.Controls.Clear()


            Dim iYear As Integer = Convert.ToInt32(NumYear.Value)
            Dim dtHoliday As Date
            '' Display Day
            For iRow As Integer = 1 To 12
                For iCol As Integer = 1 To 31

                    '' Add Date PictureBox

                    Dim chkHoliday As New DevExpress.XtraEditors.PictureEdit
                    ' Each cell starts with Tag 0 and image 0 (no holiday) and is read-only, so
                    ' clicks only go to Pic_MouseClick; its name "Pic_month_day" is how
                    ' LoadGridData and Pic_MouseClick find and identify it.
                    With chkHoliday
                        .Width = 24
                        .Height = 24
                        .Image = ImageList.Images(0)
                        ' Cells are 24 pixels square on a 25-pixel column pitch and a 34-pixel row
                        ' pitch, leaving room for the 10-pixel weekday label 24 pixels below each
                        ' cell top; e.g. day 3 of month 4 sits at Left 55, Top 107, with its label
                        ' at Top 131.
                        .Left = (iCol - 1) * 25 + 5
                        .Top = (iRow - 1) * 34 + 5
                        .Tag = 0
                        .Properties.ShowMenu = False
                        .Properties.ReadOnly = True
                        .Name = "Pic_" & iRow & "_" & iCol
                        AddHandler chkHoliday.MouseClick, AddressOf Pic_MouseClick
                    End With

                    '' Add Day Label
                    Dim lblDay As New System.Windows.Forms.Label
                    Try
                        ' For a day the month lacks (e.g. day 30 of month 2), the Date constructor
                        ' throws, the empty Catch swallows it and neither cell nor label is added,
                        ' so that position stays blank; day 29 of month 2 appears only in leap
                        ' years.
                        dtHoliday = New Date(iYear, iRow, iCol)
                        ' Keeps the first three letters of the weekday name, e.g. "Sat".
                        lblDay.Text = dtHoliday.DayOfWeek.ToString.Substring(0, 3)

                        lblDay.Height = 10
                        lblDay.Width = 24
                        lblDay.AutoSize = False
                        lblDay.Font = New Font("Arial", 6.0!, FontStyle.Bold, GraphicsUnit.Point, CType(0, Byte))
                        lblDay.Left = (iCol - 1) * 25 + 5
                        lblDay.Top = (iRow - 1) * 34 + 29

                        PnlDay.Controls.Add(lblDay)
                        PnlDay.Controls.Add(chkHoliday)

                        ' Weekends start with the WeekHoliday flag alone, and holidays loaded
                        ' later are added on top of it.
                        If dtHoliday.DayOfWeek = DayOfWeek.Saturday Or dtHoliday.DayOfWeek = DayOfWeek.Sunday Then
                            chkHoliday.Tag = HolidayType.WeekHoliday
                            chkHoliday.Image = ImageList.Images(3)
                        End If

                    Catch ex As Exception
                    End Try


                Next
            Next


            '' Fill Month Label
            Dim Month() As String = {"Jan", "Feb", "Mar", "Apr", "May", "Jun", "Jul", "Aug", "Sep", "Oct", "Nov", "Dec"}
            Dim lblMonth As System.Windows.Forms.Label
            For iRow As Integer = 1 To 12
                lblMonth = New System.Windows.Forms.Label
                lblMonth.Text = Month(iRow - 1)
                lblMonth.AutoSize = True
                lblMonth.Font = New Font("Arial", 8.0!, FontStyle.Bold, GraphicsUnit.Point, CType(0, Byte))
                lblMonth.ForeColor = Color.White
                lblMonth.Left = 5
                ' Month labels line up with their row: a top offset of 8 against the cells' 5, on
                ' the same 34-pixel pitch.
                lblMonth.Top = (iRow - 1) * 34 + 8
                PnlLeft.Controls.Add(lblMonth)
            Next

            '' Fill Date Control
            Dim lblDate As System.Windows.Forms.Label
            For iCol As Integer = 1 To 31
                lblDate = New System.Windows.Forms.Label
                lblDate.Text = iCol
                lblDate.AutoSize = False
                lblDate.Width = 24
                lblDate.Height = 15
                lblDate.TextAlign = ContentAlignment.MiddleCenter
                lblDate.Font = New Font("Arial", 8.0!, FontStyle.Bold, GraphicsUnit.Point, CType(0, Byte))
                lblDate.ForeColor = Color.White
                ' Day number headers use the cells' column formula, so each one sits above its
                ' column.
                lblDate.Left = (iCol - 1) * 25 + 5
                lblDate.Top = 5
                PnlTop.Controls.Add(lblDate)

            Next

            ' The fixed size fits 31 columns and 12 rows plus the headers.
            Me.Width = 910
            Me.Height = 623
            Me.Cursor = Cursors.Arrow

        Catch fex As ServiceModel.FaultException
            If Microsoft.Practices.EnterpriseLibrary.ExceptionHandling.ExceptionPolicy.HandleException(fex, "PresentationPolicy") Then
                Throw
            End If
        End Try

    End Sub

    ''' <summary>
    ''' Adds holiday flags onto the cells built by CreateGrid, so it must run after it for the same
    ''' year. Common holidays are fetched by country only and apply to every year; public holidays
    ''' are fetched by country, state and year.
    ''' </summary>
    Private Sub LoadGridData()

        Try
            '' Common Holiday
            Dim dtComHoliday As dsCALSAVOCommon.aaDORDAVIOCommonHolidayCalsavoDataTable = CALSAVOCommonService.GetCommonHoliday(CmbCountryID.EditValue.ToString)
            Dim dtPubHoliday As dsCALSAVOCommon.aaDORDAVIOHolidayCalsavoDataTable = CALSAVOCommonService.GetHoliday(CmbCountryID.EditValue.ToString, CmbState.EditValue.ToString, Convert.ToInt32(NumYear.Value))
            Dim iMonth, iDay As Integer

            For iRow As Integer = 0 To dtComHoliday.Rows.Count - 1
                ' ComHolidayDate is text read as a two-digit day followed by a two-digit month,
                ' e.g. "2512" maps to cell "Pic_12_25".
                iDay = CInt(dtComHoliday(iRow).ComHolidayDate.Substring(0, 2))
                iMonth = CInt(dtComHoliday(iRow).ComHolidayDate.Substring(2, 2))
                ' The search is recursive through PnlCalendar's children; a date with no cell is
                ' skipped.
                Dim arrCtl() As Control = PnlCalendar.Controls.Find("Pic_" & iMonth & "_" & iDay, True)
                If arrCtl.Count > 0 Then
                    ' Adding the flag combines it with any already present: a common holiday on a
                    ' weekend cell gives 4 + 2 = 6, which is drawn with the combined image.
                    arrCtl(0).Tag = CInt(arrCtl(0).Tag) + HolidayType.CommonHoliday
                    SetPicImage(arrCtl(0))
                    ' When a day is both common and public, the public loop runs later and its
                    ' tooltip replaces this one.
                    CType(arrCtl(0), DevExpress.XtraEditors.PictureEdit).ToolTip = dtComHoliday(iRow).ComHolidayDesc
                End If
            Next

            For iRow As Integer = 0 To dtPubHoliday.Rows.Count - 1
                ' Public holiday dates are Date values, so day and month come from the date's
                ' parts rather than from text.
                iDay = CInt(dtPubHoliday(iRow).HolidayDate.Day)
                iMonth = CInt(dtPubHoliday(iRow).HolidayDate.Month)
                Dim arrCtl() As Control = PnlCalendar.Controls.Find("Pic_" & iMonth & "_" & iDay, True)
                If arrCtl.Count > 0 Then
                    arrCtl(0).Tag = CInt(arrCtl(0).Tag) + HolidayType.PublicHoliday
                    SetPicImage(arrCtl(0))
                    CType(arrCtl(0), DevExpress.XtraEditors.PictureEdit).ToolTip = dtPubHoliday(iRow).HolidayDesc
                End If
            Next

        Catch fex As ServiceModel.FaultException
            If Microsoft.Practices.EnterpriseLibrary.ExceptionHandling.ExceptionPolicy.HandleException(fex, "PresentationPolicy") Then
                Throw
            End If
        End Try
    End Sub


    '' Show value of Pic day item
    Private Sub SetPicImage(ByVal Pic As DevExpress.XtraEditors.PictureEdit)
        Try


            ' Maps the flag sum to an image: 0 to none, 1 to public, 2 to common and 4 to weekend,
            ' while any sum of two or more flags (3, 5, 6, 7) gets the shared combined image 4. A
            ' sum outside 0 to 7 leaves the image unchanged.
            Select Case CInt(Pic.Tag)
                Case 0
                    Pic.Image = ImageList.Images(0)
                Case HolidayType.CommonHoliday
                    Pic.Image = ImageList.Images(2)
                Case HolidayType.PublicHoliday
                    Pic.Image = ImageList.Images(1)
                Case HolidayType.WeekHoliday
                    Pic.Image = ImageList.Images(3)
                Case HolidayType.CommonHoliday + HolidayType.PublicHoliday
                    Pic.Image = ImageList.Images(4)
                Case HolidayType.WeekHoliday + HolidayType.PublicHoliday
                    Pic.Image = ImageList.Images(4)
                Case HolidayType.WeekHoliday + HolidayType.CommonHoliday
                    Pic.Image = ImageList.Images(4)
                Case HolidayType.WeekHoliday + HolidayType.CommonHoliday + HolidayType.PublicHoliday
                    Pic.Image = ImageList.Images(4)
            End Select

        Catch ex As Exception
            If Microsoft.Practices.EnterpriseLibrary.ExceptionHandling.ExceptionPolicy.HandleException(ex, "PresentationPolicy") Then
                Throw
            End If
        End Try
    End Sub

    '' Load Holiday
    Private Sub FormHoliday_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Me.Load
        Try
            RaiseEvent Status("Loading ...")
            ' Setting the year fires NumYear_ValueChanged, which disables the day cells; the grid
            ' itself is built only when Load is pressed.
            NumYear.Value = Date.Now.Year
            RaiseEvent Status("Ready")

        Catch fex As ServiceModel.FaultException
            If Microsoft.Practices.EnterpriseLibrary.ExceptionHandling.ExceptionPolicy.HandleException(fex, "PresentationPolicy") Then
                Throw
            End If
        End Try
    End Sub

    Private Sub BtnLoad_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles BtnLoad.Click
        Try

            ' Stops before any service call when the validation provider rejects the inputs.
            If dvpHoliday.Validate = False Then
                Exit Sub
            End If

            RaiseEvent Status("Loading ...")
            ' Order matters: LoadGridData finds cells by name and adds to their Tags, so the grid
            ' must be freshly built, with weekend flags set, first.
            CreateGrid()
            LoadGridData()
            ' Re-enables the cells that a year, country or state change disabled.
            PnlDay.Enabled = True
            PnlCalendar.Visible = True
            RaiseEvent Status("Ready")

        Catch fex As ServiceModel.FaultException
            ' Only a FaultException reaches here; the status shows the error before the policy
            ' decides whether to rethrow.
            RaiseEvent Status("Error! Happened while Loading")
            If Microsoft.Practices.EnterpriseLibrary.ExceptionHandling.ExceptionPolicy.HandleException(fex, "PresentationPolicy") Then
                Throw
            End If
        End Try
    End Sub

    Private Sub NumYear_ValueChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles NumYear.ValueChanged
        ' Disables the cells so no click can pair the new year with a grid built for another.
        PnlDay.Enabled = False
    End Sub

#Region "Button"

    Private Sub BtnPublic_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles BtnPublic.CheckedChanged
        Try
            ' The four toggle buttons act as one exclusive mode, and checking any one unchecks the
            ' other three; unchecking leaves no mode, and a left click then changes nothing.
            If BtnPublic.Checked Then
                BtnCommon.Checked = False
                BtnClearCommon.Checked = False
                BtnClearPublic.Checked = False
            End If
        Catch fex As ServiceModel.FaultException
            If Microsoft.Practices.EnterpriseLibrary.ExceptionHandling.ExceptionPolicy.HandleException(fex, "PresentationPolicy") Then
                Throw
            End If
        End Try
    End Sub

    Private Sub BtnCommon_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles BtnCommon.CheckedChanged
        Try

            If BtnCommon.Checked Then
                BtnPublic.Checked = False
                BtnClearCommon.Checked = False
                BtnClearPublic.Checked = False
            End If
        Catch fex As ServiceModel.FaultException
            If Microsoft.Practices.EnterpriseLibrary.ExceptionHandling.ExceptionPolicy.HandleException(fex, "PresentationPolicy") Then
                Throw
            End If
        End Try
    End Sub

    Private Sub BtnClearPublic_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles BtnClearPublic.CheckedChanged
        Try

            If BtnClearPublic.Checked Then
                BtnPublic.Checked = False
                BtnClearCommon.Checked = False
                BtnCommon.Checked = False
            End If
        Catch fex As ServiceModel.FaultException
            If Microsoft.Practices.EnterpriseLibrary.ExceptionHandling.ExceptionPolicy.HandleException(fex, "PresentationPolicy") Then
                Throw
            End If
        End Try
    End Sub

    Private Sub BtnClearCommon_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles BtnClearCommon.CheckedChanged
        Try

            If BtnClearCommon.Checked Then
                BtnPublic.Checked = False
                BtnClearPublic.Checked = False
                BtnCommon.Checked = False

            End If
        Catch fex As ServiceModel.FaultException
            If Microsoft.Practices.EnterpriseLibrary.ExceptionHandling.ExceptionPolicy.HandleException(fex, "PresentationPolicy") Then
                Throw
            End If
        End Try
    End Sub
#End Region

    ''' <summary>
    ''' Country and state share this handler, and either change disables the cells until Load
    ''' rebuilds the grid for the new selection.
    ''' </summary>
    Private Sub CmbState_EditValueChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles CmbState.EditValueChanged, CmbCountryID.EditValueChanged
        PnlDay.Enabled = False
    End Sub

    '' Handle Mouse clicking on Pic calendar
    Public Sub Pic_MouseClick(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs)
        Try

            Dim Pic As DevExpress.XtraEditors.PictureEdit = sender
            ' Recovers month and day from the name "Pic_month_day": for "Pic_12_25", InStr gives
            ' 1-based positions 4 and 7, which as 0-based Substring starts point just past each
            ' underscore, so Substring(4, 2) is "12" and Substring(7, 2) is "25".
            Dim pos1 As Integer = InStr(1, Pic.Name, "_") '' Tim dau _ dau tien
            Dim pos2 As Integer = InStr(pos1 + 1, Pic.Name, "_") '' Tim dau _ thu 2
            Dim iMonth As Integer = Pic.Name.Substring(pos1, (pos2 - pos1) - 1) '' Lay Month
            Dim iDay As Integer = Pic.Name.Substring(pos2, Len(Pic.Name) - pos2) '' Lay Ngay
            ' The year is read at click time. Changing NumYear, the country or the state disables
            ' PnlDay, so a click only reaches here after Load has rebuilt the grid for the chosen
            ' year, country and state.
            Dim dtPick As New Date(Convert.ToInt32(NumYear.Value), iMonth, iDay)
            Dim frm As FormHolidayInfo

            '' Neu dung Button nay thi chi thuc hien vong lap nay
            '' Vi du: Neu dung button public thi se insert du lieu Holiday_Public
            If e.Button = Windows.Forms.MouseButtons.Left Then
                ' A holiday the day already has is not added again; removal is left to the two
                ' Clear modes.
                If BtnPublic.Checked Then
                    If Contain(CInt(Pic.Tag), HolidayType.PublicHoliday) = True Then
                        '' Chua cho phep xoa o Step nay

                    Else
                        '' Public
                        frm = New FormHolidayInfo
                        frm.ShowDialog()
                        ' An empty description, e.g. from closing the dialog without typing, saves
                        ' nothing.
                        If Not frm.Description = "" Then
                            ' The service call runs before the Tag changes, so if it throws, the
                            ' cell keeps its old state.
                            CALSAVOCommonService.AddPublicHoliday(CmbCountryID.EditValue, CmbState.EditValue, dtPick, frm.Description)
                            ' Adds 1, the PublicHoliday flag.
                            Pic.Tag = CInt(Pic.Tag) + 1
                            Pic.ToolTip = frm.Description
                        End If

                    End If
                ElseIf BtnCommon.Checked Then

                    If Contain(CInt(Pic.Tag), HolidayType.CommonHoliday) Then
                        '' Chua cho phep xoa o Step nay
                    Else
                        ' BtnCommon
                        frm = New FormHolidayInfo
                        frm.ShowDialog()
                        If Not frm.Description = "" Then
                            ' Common holidays are saved with the country and date only, with no
                            ' state.
                            CALSAVOCommonService.AddCommonHoliday(CmbCountryID.EditValue, dtPick, frm.Description)
                            Pic.Tag = CInt(Pic.Tag) + HolidayType.CommonHoliday
                            Pic.ToolTip = frm.Description
                        End If

                    End If
                ElseIf BtnClearCommon.Checked Then ' BtnClearCommon

                    ' Deletes only when the flag is set and the user confirms with Yes; the common
                    ' delete passes the date alone, while the public delete also passes country
                    ' and state.
                    If Contain(CInt(Pic.Tag), HolidayType.CommonHoliday) Then
                        If MessageBox.Show("Are You Sure Want To Delete Selected Common Holiday?", "Delete Common Holiday", MessageBoxButtons.YesNo, MessageBoxIcon.Question) = Windows.Forms.DialogResult.Yes Then
                            '' Xu Ly Xoa
                            CALSAVOCommonService.DeleteCommonHoliday(dtPick)
                            Pic.Tag = CInt(Pic.Tag) - HolidayType.CommonHoliday
                        End If
                    End If

                ElseIf BtnClearPublic.Checked Then ' BtnClearPublic

                    If Contain(CInt(Pic.Tag), HolidayType.PublicHoliday) Then
                        If MessageBox.Show("Are You Sure Want To Delete Selected Public Holiday?", "Delete Public Holiday", MessageBoxButtons.YesNo, MessageBoxIcon.Question) = Windows.Forms.DialogResult.Yes Then
                            '' Xu Ly Xoa
                            CALSAVOCommonService.DeletePublicHoliday(CmbCountryID.EditValue, CmbState.EditValue, dtPick)
                            ' Subtracting one flag leaves the day's other flags in place, e.g. 5
                            ' (weekend plus public) becomes 4.
                            Pic.Tag = CInt(Pic.Tag) - HolidayType.PublicHoliday
                        End If
                    End If
                End If
                ' Redraws the cell from its Tag after every left click, including when nothing
                ' changed.
                SetPicImage(Pic) '' Call procedure dien Image vao Pic
            ElseIf e.Button = Windows.Forms.MouseButtons.Right Then
                ' A right click shows the cell's tooltip text in the dialog, and nothing from it
                ' is saved here.
                frm = New FormHolidayInfo
                frm.Description = Pic.ToolTip
                frm.ShowDialog()
            End If
        Catch fex As ServiceModel.FaultException
            ' Only FaultException, such as one from the service calls, is handled here.
            If Microsoft.Practices.EnterpriseLibrary.ExceptionHandling.ExceptionPolicy.HandleException(fex, "PresentationPolicy") Then
                Throw
            End If
        End Try
    End Sub

End Class
