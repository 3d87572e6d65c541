Imports Microsoft.Practices.EnterpriseLibrary.ExceptionHandling
Imports PelnoVik

''' <summary>
''' Re-opens closed unit pricing of several funds at once, as the unit pricing screen hands it over
''' when no fund is chosen: reload lists the closed funds of the pricing date, the user ticks them
''' and Re-Open re-opens the ticked ones.
''' </summary>
Public Class FormReOpenMultiFund

    Private DT As RS_JALVIVIK.DsProGenUp.pBoAAAUPricingTrnSelectByCompanyByStateDataTable
    Private sPricingMode As String
    Private dtValDate As Date

    ''' <summary>
    ''' Lists the closed funds of the date: pricing mode "0" the multi-class funds, any other the
    ''' single-class ones. Returns v_sMsg, with a line added when there is none to re-open.
    ''' </summary>
    Public Function reload(ByVal v_sPricingMode As String, ByVal v_dtValDate As Date, ByVal v_sMsg As String) As String
        sPricingMode = v_sPricingMode
        dtValDate = v_dtValDate
        DT = FendarenServices.UnitPricingService.GetUnitPricingTrnByCompanyByState("%%", "T", True, v_dtValDate, 0, "", IIf(v_sPricingMode = "0", "1|2|4|5", "0|3"), "%%")
        Dim dcSelectCol As New DataColumn("chkSelect", GetType(Boolean))
        dcSelectCol.DefaultValue = False
        DT.Columns.Add(dcSelectCol)
        dcSelectCol.SetOrdinal(0)
        gcReOpen.DataSource = DT
        gvReOpen.BestFitColumns()
        If DT.Rows.Count = 0 Then
            v_sMsg = v_sMsg & "No closed fund to re-open on " & Format(v_dtValDate, "d-MMM-yyyy") & vbCrLf
        End If
        Return v_sMsg
    End Function

    Private Sub BtnReOpen_Click(sender As Object, e As EventArgs) Handles BtnReOpen.Click
        Try
            Dim strFundCodeToBeReOpen As String = ""
            Dim strValDateToBeReOpen As String = ""
            For Each row As DataRow In DT.Select("chkSelect = True")
                If strFundCodeToBeReOpen <> "" Then
                    strFundCodeToBeReOpen = strFundCodeToBeReOpen & ","
                    strValDateToBeReOpen = strValDateToBeReOpen & ","
                End If
                strFundCodeToBeReOpen = strFundCodeToBeReOpen & row("qFundCode").ToString
                strValDateToBeReOpen = strValDateToBeReOpen & Format(row("qValDate"), "d-MMM-yyyy")
            Next
            If strFundCodeToBeReOpen = "" Then Exit Sub

            If MsgBox("Confirm Re-Open? " & vbCrLf & strFundCodeToBeReOpen, MsgBoxStyle.YesNo + MsgBoxStyle.Question) = MsgBoxResult.Yes Then
                Dim strMsgReOpen As String = ""
                FendarenServices.UnitPricingService.ReOpenUnitPricing(strValDateToBeReOpen, strFundCodeToBeReOpen, strMsgReOpen)
                MsgBox("Re-Open" & vbCrLf & strMsgReOpen)
                reload(sPricingMode, dtValDate, "")
            End If
        Catch ex As Exception
            If ExceptionPolicy.HandleException(ex, "PresentationPolicy") Then Throw
        End Try
    End Sub

End Class
