' Runs transaction processing in one of two modes, chosen by CmbIntExt. In internal mode, each
' internal grid row gets its Total from GetMaxRecord and has its counters reset. Rows flagged
' iProcess = 1 are then sent to the processing service for the selected cycle, and any error text
' goes to ListExtUpload. In external mode, selected external rows first mark the matching manager
' rows in DTBnd, DTCsh and DTEqt, and each non-empty table is batch processed. Afterwards the
' selected rows' Done columns are set to their totals and the marks are cleared.
Imports Microsoft.Practices.EnterpriseLibrary.ExceptionHandling
Imports DevExpress.XtraEditors
Imports PelnoVik

Partial Public Class UcRPTranProcess
    Inherits DevExpress.XtraEditors.XtraUserControl

    Private Sub RunProcess()
        Try
            ' The cycle is passed as the combo's zero-based index, not its displayed text.
            Dim Cyc As Integer = CmbCycle.SelectedIndex
            Dim DTBRndProd As DataTable = GridTranInt.DataSource
            If CmbIntExt.SelectedIndex = 0 Then
                Dim TType, TType2 As String
                Dim iPending As Integer
                Dim iTotPending As Integer, iTotFail As Integer
                For i As Integer = 0 To DTBRndProd.Rows.Count - 1
                    TType = DTBRndProd(i)("Type")
                    TType2 = DTBRndProd(i)("qProductType")
                    ' The result becomes the row's Total. Done, Pending and Failed are zeroed so
                    ' that leftovers from an earlier run never reach the totals below.
                    iPending = GetMaxRecord(TType, TType2, Nothing, 0)
                    Dim iCyc As Integer = 0
                    DTBRndProd(i)("Total") = iPending
                    DTBRndProd(i)("Done") = 0
                    DTBRndProd(i)("Pending") = 0
                    DTBRndProd(i)("Failed") = 0
                    bCompleted = False
                    If DTBRndProd(i)("iProcess") = 1 Then
                        Dim ErrString As String = ""
                        ' The row's zeroed Pending, Done and Failed cells are handed to the
                        ' service. The sums below read these cells back after the call.
                        FendarenServices.ProcessingService.TranProcessing(TType2, Cyc, DTBRndProd(i)("Pending"), DTBRndProd(i)("Done"), DTBRndProd(i)("Failed"), ErrString)
                        If ErrString.Length > 0 Then
                            ' Splitting on CR and then stripping any leftover CR or LF handles
                            ' CRLF text: "a" CR LF "b" gives "a" and LF "b", which clean to "a"
                            ' and "b". Empty pieces, such as one after a trailing break, are
                            ' skipped.
                            Dim eAR() As String = ErrString.Split(vbCr)
                            For j As Integer = 0 To eAR.Length - 1
                                Dim errLine As String = eAR(j).Replace(vbCr, "").Replace(vbLf, "")
                                If errLine.Length > 0 Then
                                    ListExtUpload.Items.Add(Trim(errLine))
                                    ' Selecting the last item scrolls the list to the newest
                                    ' error.
                                    ListExtUpload.SelectedIndex = ListExtUpload.Items.Count - 1
                                End If
                            Next
                        End If
                    End If
                    ' Rows not flagged for processing keep the zeros set above, so only processed
                    ' rows can raise these sums. For example, one row left with Pending 2 and
                    ' Failed 0 gives a sum of 2, which selects the warning message.
                    iTotPending += CInt(DTBRndProd(i)("Pending"))
                    iTotFail += CInt(DTBRndProd(i)("Failed"))
                Next
                If (iTotPending + iTotFail) > 0 Then
                    XtraMessageBox.Show(MYLanguage.Str_TranProcessCompletedWithError, MYLanguage.Str_Completed, MessageBoxButtons.OK, MessageBoxIcon.Warning)
                Else
                    XtraMessageBox.Show(MYLanguage.Str_TranProcessCompleted, MYLanguage.Str_Completed, MessageBoxButtons.OK, MessageBoxIcon.Information)
                End If

            Else

                Dim DTBRnd As DataTable = GridTranExt.DataSource
                Dim bFound As Boolean = False
                For Each dr In DTBRnd.Rows
                    If dr("Select") = True Then
                        ' Only asset classes whose Done count is still 0 are marked. A manager
                        ' whose bond rows were finished earlier is therefore not sent again.
                        If dr("BondDone") = 0 Then
                            For Each drB In DTBnd.Rows
                                If drB("MngCode") = dr("qManagerCode") Then
                                    drB("Select") = True
                                End If
                            Next
                        End If
                        If dr("CashDone") = 0 Then
                            For Each drC In DTCsh.Rows
                                If drC("MngCode") = dr("qManagerCode") Then
                                    drC("Select") = True
                                End If
                            Next
                        End If
                        If dr("EquityDone") = 0 Then
                            For Each drE In DTEqt.Rows
                                If drE("MngCode") = dr("qManagerCode") Then
                                    drE("Select") = True
                                End If
                            Next
                        End If
                        ' One selected row is enough to count as found, even if all three of its
                        ' Done counts are already non-zero.
                        bFound = True
                    End If
                Next
                If bFound Then
                    Dim ErrCount As Integer

                    If DTBnd.Rows.Count > 0 Then
                        ' ErrCount is reset before each table's batch. The number shown in the
                        ' list is therefore per table, tagged BND, CSH or EQT.
                        ErrCount = 0
                        FendarenServices.TransactionService.BatchTranProcess(DTBnd, ErrCount)
                        ListExtUpload.Items.Add(MYLanguage.Str_External + " - BND : " & ErrCount & " " & MYLanguage.Str_TransactionsUploaded)
                    End If
                    If DTCsh.Rows.Count > 0 Then
                        ErrCount = 0
                        FendarenServices.TransactionService.BatchTranProcess(DTCsh, ErrCount)
                        ListExtUpload.Items.Add(MYLanguage.Str_External + " - CSH : " & ErrCount & " " & MYLanguage.Str_TransactionsUploaded)
                    End If
                    If DTEqt.Rows.Count > 0 Then
                        ErrCount = 0
                        FendarenServices.TransactionService.BatchTranProcess(DTEqt, ErrCount)
                        ListExtUpload.Items.Add(MYLanguage.Str_External + " - EQT : " & ErrCount & " " & MYLanguage.Str_TransactionsUploaded)
                    End If
                    ' This second pass repeats the Done = 0 checks made before processing. Setting
                    ' Done to Total marks the class as finished, and unmarking the manager's rows
                    ' keeps a later run from sending them again. It runs whatever ErrCount came
                    ' back.
                    Dim DTBRnd2 As DataTable = GridTranExt.DataSource
                    For Each dr In DTBRnd2.Rows
                        If dr("Select") = True Then
                            If dr("BondDone") = 0 Then
                                dr("BondDone") = dr("BondTotal")
                                For Each drB In DTBnd.Rows
                                    If drB("MngCode") = dr("qManagerCode") Then
                                        drB("Select") = False
                                    End If
                                Next
                            End If
                            If dr("CashDone") = 0 Then
                                dr("CashDone") = dr("CashTotal")
                                For Each drC In DTCsh.Rows
                                    If drC("MngCode") = dr("qManagerCode") Then
                                        drC("Select") = False
                                    End If
                                Next
                            End If
                            If dr("EquityDone") = 0 Then
                                dr("EquityDone") = dr("EquityTotal")
                                For Each drE In DTEqt.Rows
                                    If drE("MngCode") = dr("qManagerCode") Then
                                        drE("Select") = False
                                    End If
                                Next
                            End If
                        End If
                    Next
                    ' The grid is refreshed so it shows the Done values written in the loop above.
                    GridTranExt.RefreshDataSource()
                    XtraMessageBox.Show(MYLanguage.Str_UploadProcessCompleted, MYLanguage.Str_Done, MessageBoxButtons.OK, MessageBoxIcon.Information)
                Else
                    ' This branch is reached only when no external row had Select set.
                    XtraMessageBox.Show(MYLanguage.Str_NoItemSelected & vbNewLine & MYLanguage.Str_SelectItemToRun, MYLanguage.Str_Warning, MessageBoxButtons.OK, MessageBoxIcon.Error)
                End If
            End If

        Catch ex As Exception
            ' Exceptions whose message contains this phrase are shown to the user as a stop
            ' message and are not rethrown. All other exceptions go to the "PresentationPolicy"
            ' exception policy, and Throw rethrows them only when the policy returns True.
            If ex.Message.Contains("is a invalid") Then
                XtraMessageBox.Show(ex.Message, MYLanguage.Str_Stop, MessageBoxButtons.OK, MessageBoxIcon.Error)
            Else
                If ExceptionPolicy.HandleException(ex, "PresentationPolicy") Then Throw
            End If
        End Try
    End Sub
End Class
