' Counts and loads transaction data, either from managers' Excel workbooks through the shared
' xlApp interop instance or from the database through the utility lookup service.
' LoadDataFromExcel drives the workbook path. It opens the file through GetExcelBook, asks
' GetMaxRecord how many rows each product sheet holds, and copies that many rows into the matching
' upload table. GetMaxRecord also counts pending database rows per product for the cycle chosen in
' CmbCycle. All three members hand errors to the "PresentationPolicy" exception policy and rethrow
' only when that policy asks for it.
Imports System.Data.SqlClient
Imports DevExpress.Utils
Imports FendarenCommonLib.Files
Imports PelnoVik
Imports System.ServiceModel
Imports System.Net.Mail
Imports ObreRo.ModClientUtility
Imports DevExpress.Spreadsheet
Imports DevExpress.Office
Imports Microsoft.Practices.EnterpriseLibrary.ExceptionHandling
Partial Public Class UcRPTranProcess
    Inherits DevExpress.XtraEditors.XtraUserControl

    ''' <summary>
    ''' Both string arguments are upper-cased before matching. EXTERNAL counts non-blank cells in
    ''' column A from v_StartRow through row 1000, so v_StartRow 2 with A2 to A11 filled gives 10.
    ''' INTERNAL counts database rows. An unknown type, a type with no branch for the process type,
    ''' or an EXTERNAL call without a sheet gives 0. If the policy swallows an error, the function
    ''' falls off its end and returns 0.
    ''' </summary>
    Private Function GetMaxRecord(ByVal v_sProcessType As String, ByVal v_sType As String, Optional ByVal v_ObjSheet As Microsoft.Office.Interop.Excel.Worksheet = Nothing, Optional ByVal v_StartRow As Integer = 0) As Integer
        Try
            Dim v_MaxRow As Integer = 0
            Dim v_DSLookup As New RS_UtilityService.dsCALSAVOGeneral.GeneralLookUpDataTable
            ' The cycle filter uses the combo box's selected position rather than its text, so the
            ' order of CmbCycle's items must match the StockCycle values; with nothing selected
            ' this is -1.
            Dim v_CycleID As Integer = CmbCycle.SelectedIndex
            v_sProcessType = UCase(v_sProcessType)

            Select Case UCase(v_sType)
                Case "EQT"
                    If v_sProcessType = "EXTERNAL" Then
                        If Not IsNothing(v_ObjSheet) Then
                            v_MaxRow = xlApp.WorksheetFunction.CountA(v_ObjSheet.Range("A" & v_StartRow & ":A1000"))
                        End If
                    ElseIf v_sProcessType = "INTERNAL" Then
                        v_DSLookup = QuickDTColumn(v_DSLookup, "qOrderID|qTrnCode")
                        ' Equity rows count when Uploaded is BF, F, X or OK, the allotted quantity
                        ' is non-zero and the row is active. The joins limit them to the chosen
                        ' cycle and to funds of the current company, whose ID has its quotes
                        ' doubled because it is concatenated into the SQL text.
                        v_DSLookup = FendarenServices.UtilityService.GetLookUpData("A.qOrderID|A.qTrnCode", "FoEqtPositionTrn A Inner Join aaDORDAVIOSecurityCALSAVO B On A.qStockCode =B.qStockCode Inner Join dbo.fn_GetFundListByCompany('" & Replace(g_CurrentCompanyID, "'", "''") & "') C On A.qFundCode=C.qFundCode", Nothing, " (A.Uploaded='BF' Or A.Uploaded='F' Or A.Uploaded = 'X' Or A.Uploaded='OK') And A.AlloQty<>0 And A.InActive=0 And B.StockCycle=" & v_CycleID.ToString, Nothing, Nothing)
                        v_MaxRow = v_DSLookup.Rows.Count
                    End If
                Case "BND"
                    If v_sProcessType = "EXTERNAL" Then
                        If Not IsNothing(v_ObjSheet) Then
                            v_MaxRow = xlApp.WorksheetFunction.CountA(v_ObjSheet.Range("A" & v_StartRow & ":A1000"))
                        End If
                    ElseIf v_sProcessType = "INTERNAL" Then
                        v_DSLookup = QuickDTColumn(v_DSLookup, "qBndTrnID|qTrnCode")
                        ' Bond rows count when Uploaded is F, AA, BF or X and the face value is
                        ' non-zero, within the same cycle and company funds.
                        v_DSLookup = FendarenServices.UtilityService.GetLookUpData("A.qBndTrnID|A.qTrnCode", "FoBndPositionTrn A Inner Join aaDORDAVIOSecurityCALSAVO B On A.qStockCode =B.qStockCode Inner Join dbo.fn_GetFundListByCompany('" & Replace(g_CurrentCompanyID, "'", "''") & "') C On A.qFundCode=C.qFundCode", Nothing, " (A.Uploaded='F' Or A.Uploaded = 'AA' Or A.Uploaded = 'BF' Or A.Uploaded = 'X') And FaceValue<>0 And  B.StockCycle=" & v_CycleID.ToString, Nothing, Nothing)
                        v_MaxRow = v_DSLookup.Rows.Count
                    End If
                Case "CSH"
                    If v_sProcessType = "EXTERNAL" Then
                        If Not IsNothing(v_ObjSheet) Then
                            v_MaxRow = xlApp.WorksheetFunction.CountA(v_ObjSheet.Range("A" & v_StartRow & ":A1000"))
                        End If
                    ElseIf v_sProcessType = "INTERNAL" Then
                        v_DSLookup = QuickDTColumn(v_DSLookup, "A.qCshTrnID|A.qTrnCode")
                        ' Cash, and likewise the link, currency and UTF queries below, count only
                        ' rows flagged F or X, with no quantity filter.
                        v_DSLookup = FendarenServices.UtilityService.GetLookUpData("qCshTrnID|qTrnCode", "FoCshPositionTrn A Inner Join aaDORDAVIOSecurityCALSAVO B On A.qStockCode =B.qStockCode Inner Join dbo.fn_GetFundListByCompany('" & Replace(g_CurrentCompanyID, "'", "''") & "') C On A.qFundCode=C.qFundCode", Nothing, " (A.Uploaded='F' Or A.Uploaded = 'X')  And B.StockCycle=" & v_CycleID.ToString, Nothing, Nothing)
                        v_MaxRow = v_DSLookup.Rows.Count
                    End If
                Case "LNK"
                    If v_sProcessType = "INTERNAL" Then
                        v_DSLookup = QuickDTColumn(v_DSLookup, "A.qLnkTrnID|A.qTrnCode")
                        v_DSLookup = FendarenServices.UtilityService.GetLookUpData("qLnkTrnID|qTrnCode", "FoLnkPositionTrn A Inner Join aaDORDAVIOSecurityCALSAVO B On A.qStockCode =B.qStockCode Inner Join dbo.fn_GetFundListByCompany('" & Replace(g_CurrentCompanyID, "'", "''") & "') C On A.qFundCode=C.qFundCode", Nothing, " (A.Uploaded='F' Or A.Uploaded = 'X')  And B.StockCycle=" & v_CycleID.ToString, Nothing, Nothing)
                        v_MaxRow = v_DSLookup.Rows.Count
                    End If
                Case "FRX"
                    If v_sProcessType = "INTERNAL" Then
                        v_DSLookup = QuickDTColumn(v_DSLookup, "A.qCurTrnID|A.qTrnCode")
                        ' FRX and FWD read the same order table and differ only in the
                        ' qProductType filter.
                        v_DSLookup = FendarenServices.UtilityService.GetLookUpData("qCurTrnID|qTrnCode", "FoCurOrderTrn A Inner Join aaDORDAVIOSecurityCALSAVO B On A.qStockCode =B.qStockCode Inner Join dbo.fn_GetFundListByCompany('" & Replace(g_CurrentCompanyID, "'", "''") & "') C On A.qFundCode=C.qFundCode", Nothing, " (A.Uploaded='F' Or A.Uploaded = 'X') And A.qProductType='FRX' And B.StockCycle=" & v_CycleID.ToString, Nothing, Nothing)
                        v_MaxRow = v_DSLookup.Rows.Count
                    End If
                Case "FWD"
                    If v_sProcessType = "INTERNAL" Then
                        v_DSLookup = QuickDTColumn(v_DSLookup, "A.qCurTrnID|A.qTrnCode")
                        v_DSLookup = FendarenServices.UtilityService.GetLookUpData("qCurTrnID|qTrnCode", "FoCurOrderTrn A Inner Join aaDORDAVIOSecurityCALSAVO B On A.qStockCode =B.qStockCode Inner Join dbo.fn_GetFundListByCompany('" & Replace(g_CurrentCompanyID, "'", "''") & "') C On A.qFundCode=C.qFundCode", Nothing, " (A.Uploaded='F' Or A.Uploaded = 'X') And A.qProductType='FWD' And B.StockCycle=" & v_CycleID.ToString, Nothing, Nothing)
                        v_MaxRow = v_DSLookup.Rows.Count
                    End If
                Case "UTF"
                    If v_sProcessType = "INTERNAL" Then
                        v_DSLookup = QuickDTColumn(v_DSLookup, "A.qUTFTrnID|A.qTrnCode")
                        v_DSLookup = FendarenServices.UtilityService.GetLookUpData("qUTFTrnID|qTrnCode", "FoUTFPositionTrn A Inner Join aaDORDAVIOSecurityCALSAVO B On A.qStockCode =B.qStockCode Inner Join dbo.fn_GetFundListByCompany('" & Replace(g_CurrentCompanyID, "'", "''") & "') C On A.qFundCode=C.qFundCode", Nothing, " (A.Uploaded='F' Or A.Uploaded = 'X') And B.StockCycle=" & v_CycleID.ToString, Nothing, Nothing)
                        v_MaxRow = v_DSLookup.Rows.Count
                    End If
                Case "PRICE"
                    ' PRICE ignores the process type and start row and counts every non-blank cell
                    ' in column C, header included; a sheet must be passed for this type.
                    v_MaxRow = xlApp.WorksheetFunction.CountA(v_ObjSheet.Range("C:C"))
            End Select

            Return v_MaxRow

        Catch ex As Exception
            If ExceptionPolicy.HandleException(ex, "PresentationPolicy") Then
                Throw
            End If
        End Try

    End Function

    ''' <summary>
    ''' "OPEN" with a path returns the workbook opened read-only. "CLOSE" with a book closes and
    ''' releases it, then returns Nothing, as does a swallowed error.
    ''' </summary>
    Private Function GetExcelBook(ByVal v_sFunc As String, Optional ByVal v_sFilePath As String = Nothing, Optional ByVal v_ObjBook As Microsoft.Office.Interop.Excel.Workbook = Nothing) As Microsoft.Office.Interop.Excel.Workbook
        Try
            Dim iBookCnt As Integer = 0
            Dim v_GetBook As Microsoft.Office.Interop.Excel.Workbook = Nothing

            If UCase(v_sFunc) = "OPEN" Then
                iBookCnt = 0
                Dim v_Spilt() As String
                Dim strwkName As String

                ' The name after the last backslash is compared with the open workbooks, e.g.
                ' "C:\Upload\EQ.xlsx" gives "EQ.xlsx". Excel will not hold two open workbooks of
                ' the same name, so any earlier one is closed first.
                v_Spilt = v_sFilePath.Split("\"c)

                strwkName = v_Spilt(v_Spilt.Length - 1)

                ' Walks backwards because closing a book removes it from the collection and shifts
                ' later indices; a forward loop would skip books.
                For iBookCnt = xlApp.Workbooks.Count To 1 Step -1
                    v_GetBook = xlApp.Workbooks(iBookCnt)
                    If v_GetBook.Name = strwkName Then
                        GetExcelBook("CLOSE", Nothing, v_GetBook)
                    End If
                Next
                v_GetBook = xlApp.Workbooks.Open(v_sFilePath, ReadOnly:=True)
            End If
            If UCase(v_sFunc) = "CLOSE" Then
                ' Closes without saving, then releases the interop reference so the COM object can
                ' be freed; v_ObjBook must be set for CLOSE.
                v_ObjBook.Close(False)
                System.Runtime.InteropServices.Marshal.ReleaseComObject(v_ObjBook)
            End If
            Return v_GetBook
        Catch ex As Exception
            If ExceptionPolicy.HandleException(ex, "PresentationPolicy") Then
                Throw
            End If
        End Try
    End Function

    ''' <summary>
    ''' Reads one manager's file into the bond, cash and equity upload tables: the sheet named after
    ''' each table (BND, CSH, EQT), rows from v_iStartRow down as GetMaxRecord counts them, one
    ''' column a field in the order of the table's columns. Fund, transaction, stock and cash
    ''' counterparty codes become this system's codes through the Validate functions ("N/A" where
    ''' no mapping is found). Each sheet's row count comes back as that product's total; a file
    ''' that cannot be read is marked "Error" instead of "Yes". A missing sheet counts 0.
    ''' </summary>
    Private Sub LoadDataFromExcel(ByVal v_sMngCode As String, ByVal v_sFilePath As String, ByRef r_iBondTotal As Integer, ByRef r_iCashTotal As Integer, ByRef r_iEquityTotal As Integer, ByRef r_sFileExist As String, ByVal v_iStartRow As Integer)
        ' Declared outside the Try so the Catch block can close a workbook that opened before the
        ' failure.
        Dim objBook As Microsoft.Office.Interop.Excel.Workbook = Nothing
        Try
            objBook = GetExcelBook("OPEN", v_sFilePath)
            ' Sheet names are upper-cased before comparison, so a sheet named "bnd" or "Bnd" still
            ' feeds the BND table.
            For Each DTUpload As DataTable In {DTBnd, DTCsh, DTEqt}
                Dim iTotal As Integer = 0
                ' Every sheet is checked. If several names match, all their rows are added, but
                ' the total kept is that of the last one.
                For iSheet As Integer = 1 To objBook.Sheets.Count
                    Dim objSheet As Microsoft.Office.Interop.Excel.Worksheet = objBook.Sheets(iSheet)
                    If UCase(objSheet.Name) = DTUpload.TableName Then
                        iTotal = GetMaxRecord("EXTERNAL", DTUpload.TableName, objSheet, v_iStartRow)
                        ' Reads a contiguous block of iTotal rows, e.g. start row 3 with 5 counted
                        ' cells reads rows 3 to 7. Column A therefore needs no blank cells inside
                        ' the data, or the final rows are left out.
                        For iRow As Integer = v_iStartRow To v_iStartRow + iTotal - 1
                            Dim dr As DataRow = DTUpload.NewRow
                            ' The last two columns, Select and MngCode, are not in the file.
                            For iCol As Integer = 0 To DTUpload.Columns.Count - 3
                                ' Excel cells are 1-based, so sheet column iCol + 1 feeds table
                                ' column iCol; a 10-column table reads sheet columns A to H.
                                Dim objValue As Object = objSheet.Cells(iRow, iCol + 1).Value
                                Select Case DTUpload.Columns(iCol).ColumnName
                                    Case "qFundCode"
                                        ' Appending an empty string turns an empty cell into ""
                                        ' before Trim, so the Validate functions never receive
                                        ' Nothing.
                                        objValue = ValidateFundCode(Trim(objValue & ""))
                                    Case "qTrnCode"
                                        objValue = ValidateTranCode(DTUpload.TableName, Trim(objValue & ""))
                                    Case "qStockCode"
                                        objValue = ValidateStockCode(DTUpload.TableName, Trim(objValue & ""))
                                    Case "xCPCode"
                                        objValue = ValidateCPCode(Trim(objValue & ""))
                                End Select
                                If Not IsNothing(objValue) Then dr(iCol) = objValue
                            Next
                            dr("Select") = False
                            dr("MngCode") = v_sMngCode
                            DTUpload.Rows.Add(dr)
                        Next
                    End If
                Next
                ' Totals are assigned table by table in the order BND, CSH, EQT, so if a later
                ' table fails, the totals already set keep their values.
                Select Case DTUpload.TableName
                    Case "BND"
                        r_iBondTotal = iTotal
                    Case "CSH"
                        r_iCashTotal = iTotal
                    Case "EQT"
                        r_iEquityTotal = iTotal
                End Select
            Next
            objBook.Close(False)
        Catch ex As Exception
            ' The flag is set before the policy runs, so the caller sees "Error" even when the
            ' exception is swallowed; rows already added stay in the upload tables.
            r_sFileExist = "Error"
            If Not IsNothing(objBook) Then objBook.Close(False)
            If ExceptionPolicy.HandleException(ex, "PresentationPolicy") Then
                Throw
            End If
        End Try
    End Sub

End Class
