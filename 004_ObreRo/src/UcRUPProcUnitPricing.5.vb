' Loads unit pricing rows from the pricing service into the main grid for a valuation date, using
' the selected pricing mode and filters, and sends progress and status text from pricing work back
' into the grid and the memo boxes. FillGrid picks one service query by cboPricingMode (and by
' RadioGrpUPType in mode 2), adds a Progress column and sometimes a chkSelect column, marks closed
' rows as 100, sorts the table and binds it. UpdatePgr moves calls onto the UI thread through
' Invoke before it touches the grid. UpdListMesg sorts multi-line messages into the success,
' general and failure memos by the word before the first dash. SetWaitFormText works on the splash
' form that ShowWaitForm(True) opened. MyInvisibleIndexes hides combo items by giving them zero
' measured size, and keeps its list of hidden indexes in step with the combo's items.
Imports DevExpress.XtraEditors
Imports DevExpress.Utils
Imports DevExpress.XtraVerticalGrid
Imports DevExpress.XtraVerticalGrid.Rows
Imports DevExpress.XtraGrid.Columns
Imports DevExpress.Utils.Drawing
Imports DevExpress.XtraPrinting
Imports DevExpress.XtraGrid.Views.Grid
Imports System.Runtime.InteropServices.Marshal
Imports System.Runtime.InteropServices
Imports System.Drawing.Printing
Imports DevExpress.XtraGrid.Views.Base
Imports DevExpress.XtraSplashScreen
Imports PelnoVik
Imports PelnoVik.FendarenServices
Imports PelnoVik.RS_UnitPricing
Imports System.ServiceModel

Imports Microsoft.Practices.EnterpriseLibrary.ExceptionHandling
Imports FendarenCommonLib.ClassCommonLib
Imports FendarenCommonLib
Imports System.ComponentModel
Imports ZallaNia.ClassMultilingualLib
Imports ZallaNia
Imports DevExpress.XtraGrid.Views.BandedGrid
Imports DevExpress.XtraBars
Imports System.Convert

Partial Public Class UcRUPProcUnitPricing
    Inherits DevExpress.XtraEditors.XtraUserControl

#Region "Fill Control - FillGrid"
    ''' <summary>
    ''' Rebuilds the grid for one valuation date. A date before 1 Jan 1900, including an unset Date
    ''' (year 1), makes the method return at once and leaves the current grid data in place.
    ''' </summary>
    Sub FillGrid(ByVal v_dtValDate As Date)
        Try
            If v_dtValDate < CDate("1-Jan-1900") Then
                Exit Sub
            End If

            'Popup Form to inform user if there are multiple open state in database
            Dim dtblCountOpenStateUP As New RS_JALVIVIK.DsProGenUp.pBoAAAUPricingTrnSelectOpenStateCountDataTable
            Dim v_bResult As Boolean = False
            ' The popup appears only when v_bResult is True after this call, and the returned
            ' table is handed to the dialog for display.
            dtblCountOpenStateUP = UnitPricingService.GetMultipleOpenStateUnitPricingList(v_bResult)
            If v_bResult Then
                Dim UCPopUpMsgOpenState As New FormUnitPricingMultiOpenState(dtblCountOpenStateUP)
                ' ShowDialog blocks until the user closes the dialog, so grid loading waits on the
                ' user. Dispose follows because a form shown modally is not disposed when it
                ' closes.
                UCPopUpMsgOpenState.ShowDialog()
                UCPopUpMsgOpenState.Dispose()
            End If

            Dim dtblFund As New RS_JALVIVIK.DsProGenUp.pBoAAAUPricingTrnSelectByCompanyByStateDataTable
            Dim dtblFundList As New RS_JALVIVIK.DsProGenUp.pBoAAAUPricingTrnSelectFundUPListByDateDataTable
            Dim dtblMultiClass As New RS_JALVIVIK.DsProGenUp.pBoAAAUPricingTrnSelectMultiClassUPDataTable
            Dim iFundCycleIndex As Integer = 0
            ' sFundGrp starts as "0", so the test below always passes and the fund group comes
            ' from CmbFundGrp. Modes 2 and 3 may later widen it to "%%".
            Dim sFundGrp As String = "0"
            Dim sShrF As String = "0"
            iFundCycleIndex = CmbFundCycle.ItemIndex 'Fund Cycle

            If sFundGrp = "0" Then 'Fund Group
                sFundGrp = CmbFundGrp.EditValue 'Fund Grp
            End If

            ' sShrF becomes "1" when CheckForeign is ticked and "0" otherwise. The multi-class
            ' queries receive it, but modes 3, 5 and 7 send "%%" in its place and mode 0 sends "".
            If Me.CheckForeign.Checked = True Then
                sShrF = "1"
            Else
                sShrF = "0"
            End If

            ' Each multi-class mode below groups gvMultiClass by its own one column.
            Me.gvMultiClass.ClearGrouping()
            ' The pricing mode decides which of the three tables a service call fills. The second
            ' Select below binds only that table, so both Selects must agree case by case. For
            ' example, mode 4 fills dtblMultiClass here, and Case 4 below binds dtblMultiClass.
            Select Case cboPricingMode.SelectedIndex
                Case 0  ' Single Class Category
                    Dim sClCat As String = ""
                    ' RadioGrpUTFlag maps to the class-category filter: index 1 gives "1", index 2
                    ' gives "0", and index 0 or any other index gives "%%".
                    Select Case RadioGrpUTFlag.SelectedIndex
                        Case 0 'All
                            sClCat = "%%"
                        Case 1 'Retail
                            sClCat = "1"

                        Case 2 'Non Retail
                            sClCat = "0"

                        Case Else 'All
                            sClCat = "%%"
                    End Select

                    ' The single-class query passes False for multi-class, an empty share flag and
                    ' the full state list "0|1|2|3|4|5".
                    dtblFund = UnitPricingService.GetUnitPricingTrnByCompanyByState("%%",
                                                                                    "N",
                                                                                    False,
                                                                                    v_dtValDate,
                                                                                    iFundCycleIndex,
                                                                                     "",
                                                                                    "0|1|2|3|4|5",
                                                                                    sClCat)

                Case 1 ' Multi-Class
                    Dim sClCat As String = ""
                    ' Unlike mode 0, this Select has no Case Else, so an index outside 0 to 2
                    ' leaves sClCat as "".
                    Select Case RadioGrpUTFlag.SelectedIndex
                        Case 0 'All
                            sClCat = "%%"
                        Case 1 'Retail
                            sClCat = "1"

                        Case 2 'Non Retail
                            sClCat = "0"

                    End Select

                    ' The multi-class query passes True with the foreign-share flag and only the
                    ' states "0|3".
                    dtblFund = UnitPricingService.GetUnitPricingTrnByCompanyByState("%%",
                                                                                    "N",
                                                                                    True,
                                                                                    v_dtValDate,
                                                                                    iFundCycleIndex,
                                                                                    sShrF,
                                                                                    "0|3",
                                                                                    sClCat)

                Case 2 ' Single Class Type
                    Dim sStage As String = ""
                    ' RadioGrpCloseFlag maps to the stage filter: 0 gives "%%", 1 gives "N" and 2
                    ' gives "T". Rows with CloseFlag "T" are the ones shown at 100 progress later.
                    Select Case Me.RadioGrpCloseFlag.SelectedIndex
                        Case 0
                            sStage = "%%"
                        Case 1
                            sStage = "N"
                        Case 2
                            sStage = "T"
                    End Select
                    Dim sClCat As String = ""
                    Select Case RadioGrpUTFlag.SelectedIndex
                        Case 0 'All
                            sClCat = "%%"
                        Case 1 'Retail
                            sClCat = "1"

                        Case 2 'Non Retail
                            sClCat = "0"

                    End Select
                    ' Either ticking CheckAllFunds or picking the ALLFUNDS entry replaces the fund
                    ' group with "%%". Mode 3 below checks only the box.
                    If Me.CheckAllFunds.Checked = True Or CmbFundGrp.EditValue = "ALLFUNDS" Then
                        sFundGrp = "%%"
                    End If

                    ' RadioGrpUPType also switches View between BandedGridView1 and gvMultiClass
                    ' and sets the class field sMCType. Unitholder reads the fund list. Master TU
                    ' reads multi-class type pair 1,2 with the unit ratio column hidden. Index 2
                    ' reads pair 4,5 with that column shown.
                    Select Case Me.RadioGrpUPType.SelectedIndex

                        Case 0 'Unitholder
                            Me.View = Me.BandedGridView1
                            sMCType = "(0,3)"
                            dtblFundList = UnitPricingService.GetUnitPricingFundByDate(v_dtValDate, sFundGrp, iFundCycleIndex, sStage, 0, sShrF, sClCat)
                        Case 1 'Master TU
                            Me.View = Me.gvMultiClass
                            sMCType = "(1)"
                            gccMCGrpValDate.Visible = False
                            dtblMultiClass = UnitPricingService.GetMultiClassUnitPricingTrn(sFundGrp, sStage, True, v_dtValDate, iFundCycleIndex, sShrF, 0, 1, 2)
                            ' ClearGrouping ran before the Select, so BaseFundCode is the only
                            ' group here and each base fund gets one group.
                            Me.gvMultiClass.Columns("BaseFundCode").GroupIndex = 0
                            gccUnitRatio.Visible = False
                        Case 2
                            Me.View = Me.gvMultiClass
                            sMCType = "(4)"
                            gccMCGrpValDate.Visible = False
                            dtblMultiClass = UnitPricingService.GetMultiClassUnitPricingTrn(sFundGrp, sStage, True, v_dtValDate, iFundCycleIndex, sShrF, 0, 4, 5)
                            Me.gvMultiClass.Columns("BaseFundCode").GroupIndex = 0
                            gccUnitRatio.Visible = True
                    End Select
                ' This mode passes 1 as the fifth argument where the unitholder list passes 0, and
                ' it sends "%%" for both the foreign-share and category filters.
                Case 3 ' SC Single Fund
                    Dim sStage As String = ""
                    Select Case Me.RadioGrpCloseFlag.SelectedIndex
                        Case 0
                            sStage = "%%"
                        Case 1
                            sStage = "N"
                        Case 2
                            sStage = "T"
                    End Select

                    If Me.CheckAllFunds.Checked = True Then
                        sFundGrp = "%%"
                    End If

                    dtblFundList = UnitPricingService.GetUnitPricingFundByDate(v_dtValDate, sFundGrp, iFundCycleIndex, sStage, 1, "%%", "%%")

                ' Modes 4 and 6 ignore the fund group and close-flag filters and always ask for
                ' "%%" and "N". They differ only in the type pair (1,2 against 4,5) and in whether
                ' the unit ratio column is shown.
                Case 4 ' MC Single Category
                    gccMCGrpValDate.Visible = False
                    dtblMultiClass = UnitPricingService.GetMultiClassUnitPricingTrn("%%", "N", True, v_dtValDate, iFundCycleIndex, sShrF, 0, 1, 2)
                    Me.gvMultiClass.Columns("BaseFundCode").GroupIndex = 0
                    gccUnitRatio.Visible = False

                Case 5 ' Grid by Variable Price
                    ' Modes 5 and 7 pass 1 as the seventh argument, keep every stage and share
                    ' flag, show the valuation-date column and group by that column instead of
                    ' BaseFundCode.
                    gccMCGrpValDate.Visible = True
                    dtblMultiClass = UnitPricingService.GetMultiClassUnitPricingTrn(sFundGrp, "%%", True, v_dtValDate, iFundCycleIndex, "%%", 1, 1, 2)
                    Me.gvMultiClass.Columns(gccMCGrpValDate.FieldName).GroupIndex = 0
                    gccUnitRatio.Visible = False

                Case 6 'SC Ratio Category
                    gccMCGrpValDate.Visible = False
                    dtblMultiClass = UnitPricingService.GetMultiClassUnitPricingTrn("%%", "N", True, v_dtValDate, iFundCycleIndex, sShrF, 0, 4, 5)
                    Me.gvMultiClass.Columns("BaseFundCode").GroupIndex = 0
                    gccUnitRatio.Visible = True
                Case 7 ' MC Ratio Category
                    gccMCGrpValDate.Visible = True
                    dtblMultiClass = UnitPricingService.GetMultiClassUnitPricingTrn(sFundGrp, "%%", True, v_dtValDate, iFundCycleIndex, "%%", 1, 4, 5)
                    Me.gvMultiClass.Columns(gccMCGrpValDate.FieldName).GroupIndex = 0
                    gccUnitRatio.Visible = True

                Case Else
                    ' Any other index falls back to the single-class query with states "0|3" and
                    ' no category filter.
                    dtblFund = UnitPricingService.GetUnitPricingTrnByCompanyByState("%%", "N", False, v_dtValDate, iFundCycleIndex, "", "0|3", "%%")
            End Select

            'Update progress value
            Dim dcSelectallCol As DataColumn = New DataColumn("chkSelect", GetType(Boolean))
            dcSelectallCol.DefaultValue = False

            Dim dcProgressCol As DataColumn = New DataColumn("Progress", GetType(Integer))
            dcProgressCol.DefaultValue = 0

            ' The focused row is read before DataSource changes because rebinding resets the
            ' focus.
            Dim iBandedGridViewRowIndex As Integer = Me.BandedGridView1.FocusedRowHandle

            ' Follows the first Select case by case. Each branch adds Progress, sets rows whose
            ' CloseFlag is "T" to 100, skips DBNull flags and binds the table. Single-class lists
            ' also get chkSelect. For example, a row with CloseFlag "T" shows 100, while "N" or
            ' DBNull stays at 0.
            Select Case cboPricingMode.SelectedIndex
                Case 2
                    Select Case Me.RadioGrpUPType.SelectedIndex
                        Case 0 'Unitholer
                            dtblFundList.Columns.Add(dcSelectallCol)
                            dtblFundList.Columns.Add(dcProgressCol)
                            For iRowCtr As Integer = 0 To dtblFundList.Rows.Count - 1
                                If Not IsDBNull(dtblFundList.Rows(iRowCtr)("CloseFlag")) Then
                                    If dtblFundList.Rows(iRowCtr)("CloseFlag") = "T" Then
                                        dtblFundList.Rows(iRowCtr)("Progress") = 100
                                    End If
                                End If
                            Next
                            GridMain.DataSource = dtblFundList
                        Case 1, 2 'Multi Class Master TU
                            dtblMultiClass.Columns.Add(dcProgressCol)
                            For iRowCtr As Integer = 0 To dtblMultiClass.Rows.Count - 1
                                If Not IsDBNull(dtblMultiClass.Rows(iRowCtr)("CloseFlag")) Then
                                    If dtblMultiClass.Rows(iRowCtr)("CloseFlag") = "T" Then
                                        dtblMultiClass.Rows(iRowCtr)("Progress") = 100
                                    End If
                                End If
                            Next

                            ' The sort goes on DefaultView, which is what the grid shows when
                            ' bound to a DataTable. Type is descending here and in mode 6, and
                            ' ascending in mode 4.
                            dtblMultiClass.DefaultView.Sort = "BaseFundCode ASC, UPMultiClassType DESC"
                            GridMain.DataSource = dtblMultiClass
                            ' Groups are expanded after binding so that the grouped rows are
                            ' visible and not collapsed under their fund headers.
                            Me.gvMultiClass.ExpandAllGroups()

                    End Select
                Case 3
                    dtblFundList.Columns.Add(dcSelectallCol)
                    dtblFundList.Columns.Add(dcProgressCol)
                    For iRowCtr As Integer = 0 To dtblFundList.Rows.Count - 1
                        If Not IsDBNull(dtblFundList.Rows(iRowCtr)("CloseFlag")) Then
                            If dtblFundList.Rows(iRowCtr)("CloseFlag") = "T" Then
                                dtblFundList.Rows(iRowCtr)("Progress") = 100
                            End If
                        End If
                    Next
                    GridMain.DataSource = dtblFundList
                Case 4
                    dtblMultiClass.Columns.Add(dcProgressCol)
                    For iRowCtr As Integer = 0 To dtblMultiClass.Rows.Count - 1
                        If Not IsDBNull(dtblMultiClass.Rows(iRowCtr)("CloseFlag")) Then
                            If dtblMultiClass.Rows(iRowCtr)("CloseFlag") = "T" Then
                                dtblMultiClass.Rows(iRowCtr)("Progress") = 100
                            End If
                        End If
                    Next
                    dtblMultiClass.DefaultView.Sort = "BaseFundCode ASC, UPMultiClassType ASC"
                    GridMain.DataSource = dtblMultiClass
                    Me.gvMultiClass.ExpandAllGroups()
                Case 6 ' SC Ratio Cat
                    dtblMultiClass.Columns.Add(dcProgressCol)
                    For iRowCtr As Integer = 0 To dtblMultiClass.Rows.Count - 1
                        If Not IsDBNull(dtblMultiClass.Rows(iRowCtr)("CloseFlag")) Then
                            If dtblMultiClass.Rows(iRowCtr)("CloseFlag") = "T" Then
                                dtblMultiClass.Rows(iRowCtr)("Progress") = 100
                            End If
                        End If
                    Next
                    dtblMultiClass.DefaultView.Sort = "BaseFundCode ASC, UPMultiClassType DESC"
                    GridMain.DataSource = dtblMultiClass
                    Me.gvMultiClass.ExpandAllGroups()
                Case 5
                    dtblMultiClass.Columns.Add(dcProgressCol)
                    For iRowCtr As Integer = 0 To dtblMultiClass.Rows.Count - 1
                        If Not IsDBNull(dtblMultiClass.Rows(iRowCtr)("CloseFlag")) Then
                            If dtblMultiClass.Rows(iRowCtr)("CloseFlag") = "T" Then
                                dtblMultiClass.Rows(iRowCtr)("Progress") = 100
                            End If
                        End If
                    Next

                    ' qValDate sits between fund and type so the rows for each date stay together.
                    ' Mode 7 uses the same order with type descending.
                    dtblMultiClass.DefaultView.Sort = "BaseFundCode ASC, qValDate ASC, UPMultiClassType ASC"
                    GridMain.DataSource = dtblMultiClass

                    Me.gvMultiClass.ExpandAllGroups()
                Case 7
                    dtblMultiClass.Columns.Add(dcProgressCol)
                    For iRowCtr As Integer = 0 To dtblMultiClass.Rows.Count - 1
                        If Not IsDBNull(dtblMultiClass.Rows(iRowCtr)("CloseFlag")) Then
                            If dtblMultiClass.Rows(iRowCtr)("CloseFlag") = "T" Then
                                dtblMultiClass.Rows(iRowCtr)("Progress") = 100
                            End If
                        End If
                    Next

                    dtblMultiClass.DefaultView.Sort = "BaseFundCode ASC, qValDate ASC, UPMultiClassType DESC"
                    GridMain.DataSource = dtblMultiClass

                    Me.gvMultiClass.ExpandAllGroups()
                Case Else
                    ' This branch serves mode 0, mode 1 and any unknown index, and it binds
                    ' dtblFund.
                    dtblFund.Columns.Add(dcSelectallCol)
                    dtblFund.Columns.Add(dcProgressCol)
                    For iRowCtr As Integer = 0 To dtblFund.Rows.Count - 1
                        If Not IsDBNull(dtblFund.Rows(iRowCtr)("CloseFlag")) Then
                            If dtblFund.Rows(iRowCtr)("CloseFlag") = "T" Then
                                dtblFund.Rows(iRowCtr)("Progress") = 100
                            End If
                        End If
                    Next
                    GridMain.DataSource = dtblFund
            End Select

            ' The focused row handle read before rebinding is written back. Any error from this
            ' is swallowed, so restoring focus can never stop the grid from loading.

            If iBandedGridViewRowIndex >= 0 Then
                Try
                    'Next time when populate the dataset in datagrid again, the last select row index will automatically be selected 
                    Me.BandedGridView1.FocusedRowHandle = iBandedGridViewRowIndex
                Catch ex As Exception

                End Try
            End If

            ' BestFitColumns acts on the View last assigned. Only mode 2 reassigns View, so the
            ' other modes fit whichever view was set before. CheckAll is cleared so the select-all
            ' box does not stay ticked over freshly loaded rows.
            View.BestFitColumns()
            Me.CheckAll.EditValue = False

        Catch ex As Exception

            ' The exception is rethrown only when the "PresentationPolicy" handling asks for it.
            ' Otherwise the policy handles it and the method returns normally.
            If ExceptionPolicy.HandleException(ex, "PresentationPolicy") Then
                Throw

            End If
        End Try

    End Sub
#End Region

#Region "Update Status"

    ''' <summary>
    ''' Splits the message on CRLF with GetParamCnt and GetParam, asking for line numbers 1 through
    ''' the count, and files each line by the text before its first "-". Each line is put in front
    ''' of the memo's existing text, so the newest line is on top. For example, "Error - fund not
    ''' found" goes to MemoEditFail in red, and a line with no known prefix goes to MemoEditGeneral.
    ''' </summary>
    Private Sub UpdListMesg(ByVal v_sMesg As String)
        Dim iCntLine As Integer = GetParamCnt(v_sMesg, (Chr(13) + Chr(10)))
        Dim sLineVal As String = ""
        Dim ILp1 As Integer = Nothing

        For ILp1 = 1 To iCntLine
            sLineVal = GetParam(v_sMesg, (Chr(13) + Chr(10)), ILp1)
            ' The prefix is trimmed and stripped of stray CR and LF before matching, so
            ' "Successful " still matches "Successful". "Error" and "Fail" share the failure memo.
            Select Case Trim(GetParam(sLineVal, "-", 0)).Replace(Chr(13), "").Replace(Chr(10), "")
                Case "Successful"
                    MemoEditSuccess.ForeColor = Color.Blue
                    MemoEditSuccess.Text = sLineVal + Chr(13) + Chr(10) + MemoEditSuccess.Text
                Case "Warning"
                    MemoEditGeneral.ForeColor = Color.Black
                    MemoEditGeneral.Text = sLineVal + Chr(13) + Chr(10) + MemoEditGeneral.Text
                Case "Error"
                    MemoEditFail.ForeColor = Color.Red
                    MemoEditFail.Text = sLineVal + Chr(13) + Chr(10) + MemoEditFail.Text
                Case "Fail"
                    MemoEditFail.ForeColor = Color.Red
                    MemoEditFail.Text = sLineVal + Chr(13) + Chr(10) + MemoEditFail.Text
                Case Else
                    MemoEditGeneral.ForeColor = Color.Black
                    MemoEditGeneral.Text = sLineVal + Chr(13) + Chr(10) + MemoEditGeneral.Text
            End Select
        Next
    End Sub

    ''' <summary>
    ''' Turns the same group of action buttons and the CheckAll box on or off together, so none of
    ''' them is left in a different state from the rest.
    ''' </summary>
    Private Sub SetPriceMode(ByVal v_bEnable As Boolean)
        Try
            If v_bEnable = False Then
                Me.BtnShow.Enabled = False
                Me.BtnGenerate.Enabled = False
                Me.btnReOpenUP.Enabled = False
                Me.btnInput.Enabled = False
                Me.btnPayment.Enabled = False
                Me.BtnCloseFund.Enabled = False
                Me.CheckAll.Enabled = False
            Else
                Me.CheckAll.Enabled = True
                Me.BtnShow.Enabled = True
                Me.BtnGenerate.Enabled = True
                Me.btnReOpenUP.Enabled = True
                Me.btnInput.Enabled = True
                Me.btnPayment.Enabled = True
                Me.BtnCloseFund.Enabled = True
                Me.CheckAll.Enabled = True
            End If

        Catch ex As Exception

            If ExceptionPolicy.HandleException(ex, "PresentationPolicy") Then
                Throw

            End If


        End Try

    End Sub


#End Region

#Region "updatePgr"
    ''' <summary>
    ''' The delegate has the same signature as UpdatePgr so that Invoke can call UpdatePgr again on
    ''' the UI thread.
    ''' </summary>
    Private Delegate Sub SetUpdatePgr(ByVal v_iRow As Integer, ByVal v_iValue As Integer, ByVal v_sMsg As String, ByVal v_sErrMsg As String, ByVal v_sStatusMsg As String)

    ''' <summary>
    ''' Can be called from any thread. Off the UI thread, Invoke blocks the caller until the UI
    ''' thread has run the update. v_iRow is a row handle in the current View. A value of 0 or less
    ''' leaves progress alone, an empty v_sMsg adds no memo line, and v_sErrMsg and v_sStatusMsg are
    ''' not read here.
    ''' </summary>
    Public Sub UpdatePgr(ByVal v_iRow As Integer,
                          ByVal v_iValue As Integer,
                          ByVal v_sMsg As String,
                          ByVal v_sErrMsg As String,
                          ByVal v_sStatusMsg As String)

        Try
            If Me.InvokeRequired Then
                Me.Invoke(New SetUpdatePgr(AddressOf UpdatePgr), v_iRow, v_iValue, v_sMsg, v_sErrMsg, v_sStatusMsg)
            Else
                If v_iValue > 0 Then
                    With View
                        .SetRowCellValue(v_iRow, "Progress", v_iValue)
                        .RefreshRow(v_iRow)
                        .SelectRow(v_iRow)
                    End With
                End If
                If Len(v_sMsg) <> 0 Then
                    MemoEditSuccess.ForeColor = Color.Blue
                    ' Date.Now is turned into text in the current culture's format, and the new
                    ' line goes in front of the older text.
                    MemoEditSuccess.Text = Date.Now + ":" + v_sMsg + Chr(13) + Chr(10) + MemoEditSuccess.Text
                End If

            End If
            ' DoEvents pumps pending messages on whichever thread runs this line. On the UI
            ' thread, it lets the grid and memo repaint during a long loop.
            Application.DoEvents()
        Catch ex As Exception

            If ExceptionPolicy.HandleException(ex, "PresentationPolicy") Then
                Throw

            End If

        End Try

    End Sub
#End Region

#Region "Show Splash Form"
    ''' <summary>
    ''' Any open splash is closed first, so only one FormProcessing is shown at a time. The False
    ''' argument means no error is raised when nothing is open. Passing False only closes the
    ''' splash.
    ''' </summary>
    Private Sub ShowWaitForm(ByVal bCaption As Boolean)
        Try

            If bCaption Then
                SplashScreenManager.CloseForm(False)
                SplashScreenManager.ShowForm(Me, GetType(FormProcessing), True, True)

            Else
                SplashScreenManager.CloseForm(False)
            End If

        Catch ex As Exception

            If ExceptionPolicy.HandleException(ex, "PresentationPolicy") Then
                Throw

            End If

        End Try

    End Sub
#End Region

    ''' <summary>
    ''' Acts on SplashScreenManager.Default, the form opened by ShowWaitForm(True). " Please
    ''' wait..." is always appended, so the default empty description shows just that text with a
    ''' leading space.
    ''' </summary>
    Private Sub SetWaitFormText(ByVal v_sCaption As String, Optional ByVal v_sDesc As String = "")
        Try
            SplashScreenManager.Default.SetWaitFormCaption(v_sCaption)
            SplashScreenManager.Default.SetWaitFormDescription(v_sDesc + " Please wait...")
        Catch ex As Exception

            If ExceptionPolicy.HandleException(ex, "PresentationPolicy") Then
                Throw

            End If
        End Try
    End Sub

End Class


'How to make a ComboBoxEdit item invisible 
'http://www.devexpress.com/Support/Center/Question/Details/K373
Partial Public Class UcRUPProcUnitPricing
    ''' <devdoc>
    ''' Stores invisible item's indexes for a specific comboBox control
    ''' </devdoc>
    Protected Friend Class MyInvisibleIndexes
        ''' <summary>
        ''' comboBox is the combo whose items are hidden. contentList holds the indexes of its
        ''' hidden items, in the order they were added.
        ''' </summary>
        Dim comboBox As ComboBoxEdit
        Dim contentList As List(Of Integer) = New List(Of Integer)

        ''' <summary>
        ''' The index is a position in the hidden list, not a combo item index. An out-of-range
        ''' position throws from List.
        ''' </summary>
        Default Public Property Item(ByVal index As Integer) As Integer
            Get
                Return contentList(index)
            End Get
            Set(ByVal value As Integer)
                contentList(index) = value
            End Set
        End Property

        ''' <summary>
        ''' Hooks the combo's events once, through Init.
        ''' </summary>
        Public Sub New(ByVal comboBox As ComboBoxEdit)
            Me.comboBox = comboBox
            Init()
        End Sub

        Dim itemsChange As System.ComponentModel.CollectionChangeEventHandler = Nothing
        Dim itemMeasure As MeasureItemEventHandler = Nothing
        ''' <summary>
        ''' The handlers are kept in fields so that each one is attached only once. With a null
        ''' combo nothing is hooked, and Add then always returns -1.
        ''' </summary>
        Private Sub Init()
            If comboBox IsNot Nothing Then
                If itemsChange Is Nothing Then
                    itemsChange = New System.ComponentModel.CollectionChangeEventHandler(AddressOf OnItemsChanged)
                    AddHandler comboBox.Properties.Items.CollectionChanged, itemsChange
                End If
                If itemMeasure Is Nothing Then
                    itemMeasure = New MeasureItemEventHandler(AddressOf OnMeasureItem)
                    AddHandler comboBox.Properties.MeasureItem, itemMeasure
                End If
            End If
        End Sub


        ''' <summary>
        ''' Removes hidden indexes that no longer exist after the combo's items change. For example,
        ''' with 3 items and hidden {1, 4}, 4 is removed and 1 is kept. The index moves forward only
        ''' when nothing is removed, because RemoveAt shifts the next entry into the current slot.
        ''' </summary>
        Private Sub OnItemsChanged(ByVal sender As Object, ByVal e As System.ComponentModel.CollectionChangeEventArgs)
            Dim edit As ComboBoxEdit = comboBox
            If edit IsNot Nothing Then
                Dim count As Integer = edit.Properties.Items.Count
                If count = 0 Then
                    contentList.Clear()
                Else
                    Dim index As Integer = 0
                    Do While index < contentList.Count
                        If contentList(index) >= count Then
                            contentList.RemoveAt(index)
                        Else
                            index += 1
                        End If
                    Loop
                End If
            End If
        End Sub

        ''' <summary>
        ''' A hidden index is given zero height and width, so it takes no space in the dropdown
        ''' list.
        ''' </summary>
        Private Sub OnMeasureItem(ByVal sender As Object, ByVal e As MeasureItemEventArgs)
            If contentList.Contains(e.Index) Then
                e.ItemHeight = 0
                e.ItemWidth = 0
            End If
        End Sub

        ''' <summary>
        ''' Disposes the cached popup window, so a new popup is built the next time the dropdown
        ''' opens and the items are measured again against the current hidden list.
        ''' </summary>
        Private Sub ClearPopup()
            Dim window As Control = DirectCast(comboBox, DevExpress.Utils.Win.IPopupControl).PopupWindow
            If window IsNot Nothing Then
                window.Parent = Nothing
                window.Dispose()
            End If
        End Sub

        ''' <summary>
        ''' Returns the new position in the hidden list. It returns -1 when there is no combo, when
        ''' the index is already hidden, or when clearing the popup throws. For example, hiding 2
        ''' and then 5 returns 0 and then 1, and hiding 2 again returns -1.
        ''' </summary>
        Public Function Add(ByVal value As Integer) As Integer
            Dim result As Integer = -1
            If comboBox Is Nothing OrElse contentList.Contains(value) Then
                Return result
            End If
            Try
                ClearPopup()
                contentList.Add(value)
                result = contentList.Count - 1
            Catch

            End Try
            Return result
        End Function

        ''' <summary>
        ''' A null array is ignored, and duplicate indexes are skipped by Add.
        ''' </summary>
        Public Sub AddRange(ByVal indexes As Integer())
            If indexes Is Nothing Then
                Return
            End If
            For i As Integer = 0 To indexes.Length - 1
                Add(indexes(i))
            Next i
        End Sub


        ''' <summary>
        ''' The popup is cleared before the list changes, so the next dropdown shows every item
        ''' again.
        ''' </summary>
        Public Sub Clear()
            If comboBox IsNot Nothing Then ClearPopup()
            contentList.Clear()
        End Sub


        Public Function Contains(ByVal value As Integer) As Boolean
            Return contentList.Contains(value)
        End Function

        ''' <summary>
        ''' Returns the position in the hidden list, or -1 when the index is not hidden.
        ''' </summary>
        Public Function IndexOf(ByVal value As Integer) As Integer
            Return contentList.IndexOf(value)
        End Function

        Public ReadOnly Property Count() As Integer
            Get
                Return contentList.Count
            End Get
        End Property

        ''' <summary>
        ''' The popup is cleared even when the value is not hidden. List.Remove then just returns
        ''' False.
        ''' </summary>
        Public Sub Remove(ByVal value As Integer)
            If comboBox IsNot Nothing Then ClearPopup()
            contentList.Remove(value)
        End Sub
    End Class


End Class
