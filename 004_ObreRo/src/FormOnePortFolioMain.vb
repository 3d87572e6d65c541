Imports Microsoft.Practices.EnterpriseLibrary.ExceptionHandling
Imports PelnoVik

''' <summary>
''' The main window: one entry per row of the user's form permissions, under the row's module.
''' Choosing an entry creates the class that the row's WinForm names; a user control opens docked
''' in a tab of this window, a form is shown. Where the row gives a PropertyName, that setter of the
''' screen is called with PropertyValue before the screen opens; a screen whose New takes values
''' (FormStrategyWizard, FormUTFFoTrnListing) gets PropertyValue, split at "|". After the idle time the server
''' gives (GetAuthenticationPeriod, in minutes) the user is logged out.
''' </summary>
Public Class FormOnePortFolioMain
    Implements IMessageFilter

    Private dtLastActivity As Date = Now
    Private iIdleMinutes As Integer

    Private Sub FormOnePortFolioMain_Load(sender As Object, e As EventArgs) Handles Me.Load
        Try
            Text = Text & " - " & SecurityManager.CurrentUser.U_ID & " (" & g_CurrentCompanyID & ")"

            For Each rowPermission As RS_Security.dsClSecurity._UserPermissionRow In FendarenServices.SecurityService.GetUserFormPermission(SecurityManager.CurrentUser.U_ID)
                Dim nodeModule As TreeNode = tvMenu.Nodes(rowPermission.ModuleName)
                If nodeModule Is Nothing Then nodeModule = tvMenu.Nodes.Add(rowPermission.ModuleName, rowPermission.ModuleName)
                nodeModule.Nodes.Add(rowPermission.qItemID, rowPermission.ItemName).Tag = rowPermission
            Next
            tvMenu.ExpandAll()

            iIdleMinutes = FendarenServices.SecurityService.GetAuthenticationPeriod
            If iIdleMinutes > 0 Then
                Application.AddMessageFilter(Me)
                tmrIdle.Start()
            End If

        Catch ex As Exception
            If ExceptionPolicy.HandleException(ex, "PresentationPolicy") Then
                Throw
            End If
        End Try
    End Sub

    Private Sub tvMenu_NodeMouseClick(sender As Object, e As TreeNodeMouseClickEventArgs) Handles tvMenu.NodeMouseClick
        Try
            If e.Node.Tag IsNot Nothing Then
                OpenScreen(e.Node.Tag)
            End If
        Catch ex As Exception
            If ExceptionPolicy.HandleException(ex, "PresentationPolicy") Then
                Throw
            End If
        End Try
    End Sub

    ''' <summary>
    ''' Creates and opens the screen of one permission row and returns it. A user control whose
    ''' entry is already open in a tab is brought to the front instead.
    ''' </summary>
    Friend Function OpenScreen(ByVal rowPermission As RS_Security.dsClSecurity._UserPermissionRow) As Object
        For Each pgOpen As DevExpress.XtraTab.XtraTabPage In tcScreens.TabPages
            If pgOpen.Name = rowPermission.qItemID Then
                tcScreens.SelectedTabPage = pgOpen
                Return pgOpen.Controls(0)
            End If
        Next

        Dim tScreen As Type = GetType(FormOnePortFolioMain).Assembly.GetType("ObreRo." & rowPermission.WinForm, True, True)
        Dim oScreen As Object = If(tScreen.GetConstructor(Type.EmptyTypes) Is Nothing, Activator.CreateInstance(tScreen, rowPermission.PropertyValue.Split("|"c)), Activator.CreateInstance(tScreen))
        If rowPermission.PropertyName <> "" Then
            CallByName(oScreen, rowPermission.PropertyName, CallType.Method, rowPermission.PropertyValue)
        End If

        If TypeOf oScreen Is Form Then
            CType(oScreen, Form).Show(Me)
        Else
            Dim pgScreen As New DevExpress.XtraTab.XtraTabPage With {.Name = rowPermission.qItemID, .Text = rowPermission.ItemName}
            CType(oScreen, Control).Dock = DockStyle.Fill
            pgScreen.Controls.Add(oScreen)
            tcScreens.TabPages.Add(pgScreen)
            tcScreens.SelectedTabPage = pgScreen
        End If
        Return oScreen
    End Function

    ''' <summary>Keys and mouse buttons or moves anywhere in the program count as activity.</summary>
    Private Function PreFilterMessage(ByRef m As Message) As Boolean Implements IMessageFilter.PreFilterMessage
        If (m.Msg >= &H100 AndAlso m.Msg <= &H109) OrElse (m.Msg >= &H200 AndAlso m.Msg <= &H20E) Then
            dtLastActivity = Now
        End If
        Return False
    End Function

    Private Sub tmrIdle_Tick(sender As Object, e As EventArgs) Handles tmrIdle.Tick
        If Now.Subtract(dtLastActivity).TotalMinutes >= iIdleMinutes Then
            tmrIdle.Stop()
            TimeOutAutoLogout()
        End If
    End Sub

    Private Sub FormOnePortFolioMain_FormClosed(sender As Object, e As FormClosedEventArgs) Handles Me.FormClosed
        Application.RemoveMessageFilter(Me)
    End Sub

End Class
