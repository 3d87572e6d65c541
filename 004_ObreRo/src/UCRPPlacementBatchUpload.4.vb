' Four batch-upload routines let the user pick a workbook and open it through Excel interop. Each
' reads its "CSH" sheet into a new DataTable after AddDTColumn has set up the columns, then passes
' a bValidate flag to CheckAndImportExceltoDT. The Excel objects are closed and released before
' the flag is looked at, so Excel is shut down whether or not the data passed. The table is bound
' to the placement grid only while the flag is still True. The FO routines also run
' CheckCashAvailableFO, the Omnibus routines group the grid on "group", and the helpers format
' worksheet headers, copy a table into a 2-D array and release COM objects.
Imports DevExpress.XtraBars
Imports DevExpress.XtraEditors
Imports DevExpress.XtraEditors.Controls
Imports Microsoft.Practices.EnterpriseLibrary.ExceptionHandling
Imports FendarenCommonLib.ModCommonVar
Imports ObreRo.MainMdl
Imports PelnoVik.RS_SysaVel.DsProCshFo

Imports PelnoVik


Partial Public Class UCRPPlacementBatchUpload
    Inherits DevExpress.XtraEditors.XtraUserControl

    ''' <summary>
    ''' Late-bound, so v_Obj can be any worksheet-like object that exposes Cells and Range. Column i
    ''' goes to cell (v_iHeaderRow, v_iStartCol + i): with the defaults, the third column (i = 2) is
    ''' written to (1, 3), and its letter "C" formats the whole "C:C" range. Data types not matched
    ''' by the Select keep the sheet's existing format.
    ''' </summary>
    Public Sub WriteHeader(ByVal v_Obj As Object, ByVal v_DT As DataTable, Optional ByVal v_iHeaderRow As Integer = 1, _
    Optional ByVal v_iStartCol As Integer = 1)
        Dim i As Integer
        Dim strThisCol As String

        For i = 0 To v_DT.Columns.Count - 1
            v_Obj.Cells(v_iHeaderRow, v_iStartCol + i).Value = v_DT.Columns(i).ColumnName

            ' The letter is needed because the number format is applied to a whole-column range
            ' string like "C:C", which takes letters, not an index.
            strThisCol = GetCharCol(v_iStartCol + i, v_Obj)

            'CRA-175
            Select Case UCase(v_DT.Columns(i).DataType.Name)
                Case "DATETIME"
                    v_Obj.Range(strThisCol & ":" & strThisCol).NumberFormat = GetFormatString("DATE", 2)

                Case "DECIMAL", "DOUBLE"
                    v_Obj.Range(strThisCol & ":" & strThisCol).NumberFormat = GetFormatString("MONEY", 2)

                Case "FLOAT"
                    v_Obj.Range(strThisCol & ":" & strThisCol).NumberFormat = GetFormatString("RATE", 2)

                Case "INTEGER", "INT32", "INT16"
                    v_Obj.Range(strThisCol & ":" & strThisCol).NumberFormat = GetFormatString("CUST", 0)

            End Select

        Next

        ' The row range "1:1" bolds the entire sheet row, including cells beyond the table's last
        ' column.
        v_Obj.Range(v_iHeaderRow & ":" & v_iHeaderRow).EntireRow.Font.Bold = True

    End Sub

    ''' <summary>
    ''' Reads the absolute address of row 1 in that column. For column 28 this is "$AB$1", and
    ''' splitting on "$" gives "", "AB", "1", so index 1 is the letter part at any width.
    ''' </summary>
    Public Function GetCharCol(ByVal v_iCol As Integer, ByVal v_WorkSheet As Object) As String
        Return Split(v_WorkSheet.Cells(1, v_iCol).address.ToString(), "$")(1)
    End Function
    ''' <summary>
    ''' Builds a zero-based array sized rows by columns and copies every cell by index, keeping
    ''' DBNull values as they are. For an empty table the upper bound is -1, which gives an array
    ''' with no rows.
    ''' </summary>
    Public Function ConvertDTToArray(ByVal v_DT As DataTable) As Object(,)

        Dim arrOb(v_DT.Rows.Count - 1, v_DT.Columns.Count - 1) As Object
        Dim i, j As Integer

        For i = 0 To v_DT.Rows.Count - 1
            For j = 0 To v_DT.Columns.Count - 1
                arrOb(i, j) = v_DT(i)(j)
            Next
        Next

        Return arrOb

    End Function
    ''' <summary>
    ''' ReleaseComObject lowers the wrapper's reference count. Clearing obj only affects this ByVal
    ''' copy, so callers set their own variable to Nothing afterwards. Any exception, such as a
    ''' Nothing or non-COM argument, is swallowed, and GC.Collect runs on every call, whatever
    ''' happened.
    ''' </summary>
    Public Sub releaseObject(ByVal obj As Object)

        'CRA05
        Try
            System.Runtime.InteropServices.Marshal.ReleaseComObject(obj)

            obj = Nothing

        Catch ex As Exception
            obj = Nothing
        Finally
            GC.Collect()

        End Try

    End Sub

    Private Sub BatchUploadBOOmnibus()

        ' Started only once a file is chosen, and Nothing again once the Try has released it.
        Dim oExcel As Microsoft.Office.Interop.Excel.Application = Nothing

        Try
            Dim wb As Microsoft.Office.Interop.Excel.Workbook
            Dim ws As Microsoft.Office.Interop.Excel.Worksheet
            Dim fDialog As New System.Windows.Forms.OpenFileDialog
            Dim sFileName As String
            Dim sheetName As String
            Dim bValidate As Boolean = True
            Dim dt As New DataTable

            ' Cancelling leaves FileName empty, so the If below skips the whole import and only
            ' the wait form is closed.
            fDialog.ShowDialog()

            If (fDialog.FileName <> "" And fDialog.FileName <> Nothing) Then

                sFileName = fDialog.FileName
                oExcel = New Microsoft.Office.Interop.Excel.Application
                sheetName = "CSH"
                wb = oExcel.Workbooks.Open(sFileName)
                ' If the workbook has no "CSH" sheet, this throws, and the Catch closes and quits
                ' Excel.
                ws = wb.Sheets(sheetName)
                dt.TableName = "BOOmnibus"

                'CRA378
                AddDTColumn(dt)

                ' bValidate is read after this call to decide whether the table is shown at all.
                CheckAndImportExceltoDT(dt, CasePlacement, ws, bValidate)

                ' The workbook is closed and Excel quit before releasing. Releases go worksheet,
                ' workbook, then application, so children are freed before their parent.
                wb.Close()
                oExcel.Quit()

                releaseObject(ws)
                releaseObject(wb)
                releaseObject(oExcel)
                ' Setting oExcel to Nothing keeps the Catch and the closing release from acting on
                ' an application that has already been released.
                oExcel = Nothing

                If bValidate = True Then
                    gcPlacement.DataSource = dt
                    gvPlacement.BestFitColumns()
                    gvPlacement.OptionsView.ColumnAutoWidth = False


                    gcPlacement.Enabled = True
                    ' GroupIndex 0 makes "group" the first grouping level of the grid, so the dt
                    ' has to carry a column of that name.
                    gvPlacement.Columns.Item("group").GroupIndex = 0

                    ShowGridViewColumn()

                    MessageBox.Show(MYLanguage.Str_ImportDone, MYLanguage.Hdr_Done)
                End If

            End If

            ShowWaitForm(False)


        Catch ex As Exception
            ShowWaitForm(False)
            Microsoft.Practices.EnterpriseLibrary.ExceptionHandling.ExceptionPolicy.HandleException(ex, "PresentationPolicy")
            If oExcel IsNot Nothing Then
                oExcel.Workbooks.Close()
                oExcel.Quit()
                releaseObject(oExcel)
            End If
        End Try

        ' On the normal path oExcel is Nothing here. The release helper absorbs the resulting
        ' exception and still forces a collection.
        releaseObject(oExcel)

    End Sub

    ''' <summary>
    ''' Same flow as BatchUploadBOOmnibus, but the table is named "BONonOmnibus" and the grid is
    ''' left ungrouped.
    ''' </summary>
    Private Sub BatchUploadBONonOmnibus()

        Dim oExcel As Microsoft.Office.Interop.Excel.Application = Nothing

        Try
            Dim wb As Microsoft.Office.Interop.Excel.Workbook
            Dim ws As Microsoft.Office.Interop.Excel.Worksheet
            Dim fDialog As New System.Windows.Forms.OpenFileDialog
            Dim sFileName As String
            Dim sheetName As String
            Dim bValidate As Boolean = True
            Dim dt As New DataTable

            fDialog.ShowDialog()

            If (fDialog.FileName <> "" And fDialog.FileName <> Nothing) Then

                sFileName = fDialog.FileName
                oExcel = New Microsoft.Office.Interop.Excel.Application
                sheetName = "CSH"
                wb = oExcel.Workbooks.Open(sFileName)
                ws = wb.Sheets(sheetName)
                dt.TableName = "BONonOmnibus"

                'CRA378
                AddDTColumn(dt)

                CheckAndImportExceltoDT(dt, CasePlacement, ws, bValidate)

                wb.Close()
                oExcel.Quit()

                releaseObject(ws)
                releaseObject(wb)
                releaseObject(oExcel)
                oExcel = Nothing

                If bValidate = True Then
                    gcPlacement.DataSource = dt
                    gvPlacement.BestFitColumns()
                    gvPlacement.OptionsView.ColumnAutoWidth = False


                    gcPlacement.Enabled = True
                    ' GroupIndex -1 removes "group" from grouping, clearing any grouping left by
                    ' an earlier Omnibus upload.
                    gvPlacement.Columns.Item("group").GroupIndex = -1

                    ShowGridViewColumn()

                    MessageBox.Show(MYLanguage.Str_ImportDone, MYLanguage.Hdr_Done)
                End If

            End If

            ShowWaitForm(False)


        Catch ex As Exception
            ShowWaitForm(False)
            Microsoft.Practices.EnterpriseLibrary.ExceptionHandling.ExceptionPolicy.HandleException(ex, "PresentationPolicy")
            If oExcel IsNot Nothing Then
                oExcel.Workbooks.Close()
                oExcel.Quit()
                releaseObject(oExcel)
            End If
        End Try

        releaseObject(oExcel)

    End Sub

    ''' <summary>
    ''' Same import as the BO routines, with a cash-availability check between validation and
    ''' binding.
    ''' </summary>
    Private Sub BatchUploadFOOmnibus()

        Dim oExcel As Microsoft.Office.Interop.Excel.Application = Nothing

        Try

            ' The upload button is turned off before the dialog opens and is not turned back on in
            ' this routine.
            btnUpload.Enabled = False

            Dim dtGenRCSODCashAB = New RS_SysaVel.DsProCshFo.sp_GenRCSODCashAvailableDataTable

            Dim wb As Microsoft.Office.Interop.Excel.Workbook
            Dim ws As Microsoft.Office.Interop.Excel.Worksheet
            Dim fDialog As New System.Windows.Forms.OpenFileDialog
            Dim sFileName As String
            Dim sheetName As String
            Dim bValidate As Boolean = True
            Dim dt As New DataTable

            fDialog.ShowDialog()

            If (fDialog.FileName <> "" And fDialog.FileName <> Nothing) Then

                sFileName = fDialog.FileName
                oExcel = New Microsoft.Office.Interop.Excel.Application
                Dim pid As IntPtr = IntPtr.Zero
                sheetName = "CSH"
                Dim hWnd As New IntPtr(oExcel.Parent.Hwnd)
                wb = oExcel.Workbooks.Open(sFileName)
                ws = wb.Sheets(sheetName)
                dt.TableName = "FOOmnibus"

                'CRA378
                AddDTColumn(dt)

                CheckAndImportExceltoDT(dt, CasePlacement, ws, bValidate)

                wb.Close()
                oExcel.Quit()

                releaseObject(ws)
                releaseObject(wb)
                releaseObject(oExcel)
                oExcel = Nothing

                If bValidate = True Then
                    ' The cash check only runs on rows that passed import validation, and it
                    ' receives the same flag.
                    CheckCashAvailableFO(dt, bValidate)
                End If

                ' The flag is tested again so that a failed cash check also keeps the table out of
                ' the grid. Unlike the BO routines, ColumnAutoWidth is left unchanged.
                If bValidate = True Then
                    gcPlacement.DataSource = dt
                    gvPlacement.BestFitColumns()

                    gcPlacement.Enabled = True
                    gvPlacement.Columns.Item("group").GroupIndex = 0

                    ShowGridViewColumn()

                    MessageBox.Show(MYLanguage.Str_ImportDone, MYLanguage.Hdr_Done)
                End If

            End If

            ShowWaitForm(False)


        Catch ex As Exception
            ShowWaitForm(False)
            Microsoft.Practices.EnterpriseLibrary.ExceptionHandling.ExceptionPolicy.HandleException(ex, "PresentationPolicy")
            If oExcel IsNot Nothing Then
                oExcel.Workbooks.Close()
                oExcel.Quit()
                releaseObject(oExcel)
            End If
        End Try

        releaseObject(oExcel)


    End Sub

    ''' <summary>
    ''' FO variant with the table named "FONonOmnibus" and grouping removed, and otherwise the same
    ''' steps as BatchUploadFOOmnibus.
    ''' </summary>
    Private Sub BatchUploadFONonOmnibus()

        Dim oExcel As Microsoft.Office.Interop.Excel.Application = Nothing

        Try

            btnUpload.Enabled = False

            Dim wb As Microsoft.Office.Interop.Excel.Workbook
            Dim ws As Microsoft.Office.Interop.Excel.Worksheet
            Dim fDialog As New System.Windows.Forms.OpenFileDialog
            Dim sFileName As String
            Dim sheetName As String
            Dim bValidate As Boolean = True
            Dim dt As New DataTable

            fDialog.ShowDialog()

            If (fDialog.FileName <> "" And fDialog.FileName <> Nothing) Then

                sFileName = fDialog.FileName
                oExcel = New Microsoft.Office.Interop.Excel.Application
                Dim pid As IntPtr = IntPtr.Zero
                sheetName = "CSH"
                Dim hWnd As New IntPtr(oExcel.Parent.Hwnd)
                wb = oExcel.Workbooks.Open(sFileName)
                ws = wb.Sheets(sheetName)
                dt.TableName = "FONonOmnibus"

                'CRA378
                AddDTColumn(dt)

                CheckAndImportExceltoDT(dt, CasePlacement, ws, bValidate)

                wb.Close()
                oExcel.Quit()

                releaseObject(ws)
                releaseObject(wb)
                releaseObject(oExcel)
                oExcel = Nothing

                If bValidate = True Then
                    ' As in the Omnibus FO routine, cash availability is checked only after the
                    ' import flag is still True.
                    CheckCashAvailableFO(dt, bValidate)
                End If


                If bValidate = True Then
                    gcPlacement.DataSource = dt
                    gvPlacement.BestFitColumns()

                    gcPlacement.Enabled = True
                    gvPlacement.Columns.Item("group").GroupIndex = -1

                    ShowGridViewColumn()

                    MessageBox.Show(MYLanguage.Str_ImportDone, MYLanguage.Hdr_Done)
                End If

            End If

            ShowWaitForm(False)


        Catch ex As Exception
            ShowWaitForm(False)
            Microsoft.Practices.EnterpriseLibrary.ExceptionHandling.ExceptionPolicy.HandleException(ex, "PresentationPolicy")
            If oExcel IsNot Nothing Then
                oExcel.Workbooks.Close()
                oExcel.Quit()
                releaseObject(oExcel)
            End If
        End Try

        ' Mirrors the closing release of the other routines and runs after both the normal path
        ' and the Catch.
        releaseObject(oExcel)


    End Sub


End Class
