Imports DevExpress.XtraEditors
Imports DevExpress.XtraGrid.Columns
Imports DevExpress.XtraGrid.Views.Grid
Imports FendarenCommonLib
Imports System.Data.SqlClient
Imports System.Net.Http
Imports System.Reflection
Imports CrystalDecisions.CrystalReports.Engine
Imports CrystalDecisions.Shared
Imports CrystalDecisions.Windows.Forms
Imports ZallaNia
Imports ObreRo.MainMdl
Imports ObreRo.PelnoVik
Imports PelnoVik
Imports PelnoVik.RS_UtilityService
Imports DevExpress.XtraCharts
Imports DevExpress.XtraLayout.Customization
Imports DevExpress.XtraLayout.Utils
Imports DevExpress.XtraSpreadsheet.Localization
Imports DevExpress.XtraTreeList.Columns
Imports System.Type
Imports Ionic.Zip
Imports System.Security.Cryptography.X509Certificates
Imports System.Globalization.CultureInfo
Imports DevExpress.Utils
Imports Microsoft.Practices.EnterpriseLibrary.ExceptionHandling

Partial Module ModClientUtility


    '----------------------------------------------------------------
    ' Purpose       Add thousand separate for a object            
    ' Criteria      + 
    ' Returns       
    ' Modify        04 Dec 2008 - 09:15:10 AM - Initial 
    '----------------------------------------------------------------
    Friend Sub FendarenNumFormat(ByRef r_Obj As Object, Optional ByVal iDec As Integer = 2)
        If CheckNothing(r_Obj, "") <> "" Then
            ' r_Obj is late-bound, so it must expose EditValue. The TriState flags force a leading
            ' zero, parentheses for negatives and grouping; with iDec 2, 1234.5 becomes "1,234.50"
            ' and -1234.5 becomes "(1,234.50)".
            r_Obj.EditValue() = FormatNumber(r_Obj.EditValue(), iDec, TriState.True, TriState.True, TriState.True) '' 1000 separator
        End If
    End Sub


    '----------------------------------------------------------------
    ' Purpose       Lay danh sach cot cua datatable       
    ' Criteria      + v_stable : Table can lay merge
    ' Returns       Datatable chua danh sach cot
    ' Modify        04 Feb 2009 - 4:08PM - Initial 
    '----------------------------------------------------------------
    Friend Function GetColList(ByVal v_sTable As String) As RS_UtilityService.dsCALSAVOSystem.sp_DynamicSQLDataTable
        ' The new table is replaced at once by the one the utility service returns.
        Dim v_DT As New RS_UtilityService.dsCALSAVOSystem.sp_DynamicSQLDataTable
        v_DT = FendarenServices.UtilityService.GetColList(v_sTable)
        Dim i As Integer
        For i = 0 To v_DT.Columns.Count - 1
            ' This is a substring test on the joined list, so a column whose name appears anywhere
            ' inside that text is also kept.
            If Not "TABLE_NAME,COLUMN_NAME,TYPE_NAME,LENGTH,COLUMN_DEF".Contains(v_DT.Columns.Item(i).ColumnName) Then
                v_DT.Columns.RemoveAt(i)
                v_DT.AcceptChanges()
                ' Removal shifts the later columns down, so the index steps back to re-check the
                ' column that moved into slot i.
                i -= 1
            End If
            ' The loop end was fixed at the starting column count, so this exit stops the scan
            ' once no columns or exactly five remain.
            If v_DT.Columns.Count = 0 Or v_DT.Columns.Count = 5 Then
                Exit For
            End If
        Next
        Return v_DT
    End Function

    '----------------------------------------------------------------
    ' Purpose       Tra ve chuoi khuon dang thap phan theo kieu du 
    '               lieu chi dinh o database                  
    ' Criteria      + v_sType : Kieu du lieu truyen ve: Money: 
    '                           USD, VND
    '                           Rate, Float, Price, Cust, Date
    '------------------------------------------------------------
    ' Returns       Ex: Rate    : "##,###,##0.000000;(##,###,##.000000)"
    ' Modify        17 Jun 2010 - 09:57:16 AM - Initial 
    '                    : Bo sung kieu du lieu Price, thong tinh khop, Giong voi 
    '                      kieu cua GD
    '                     : 31/7/2010 bo sung Float,
    '                     : 02 August 2011: bo sung khuon dang theo so so 
    '                       nguoi dung chi dinh
    '-------------------------------------------------------------------
    Friend Function GetFormatString(ByVal v_sType As String, Optional ByVal v_iNoDec As Integer = 2) As String
        Dim sFormat As String = ""
        Dim sGroup As String = ""
        Dim dbInitialValue As Double = 0
        Dim iIntialValue As Integer
        ' Only CUST uses sGroup. For 4 decimals, 10^4 = 10000, Mid drops the leading 1 to give
        ' ".0000". At 0 decimals, sGroup stays empty and CUST shows whole numbers. Above 9
        ' decimals, the Integer conversion overflows.
        If v_iNoDec <> 0 Then
            dbInitialValue = Math.Pow(10, v_iNoDec)
            If dbInitialValue > 1 Then
                Dim sDecSymbol As String = "."
                iIntialValue = dbInitialValue
                sGroup = sDecSymbol & Mid(iIntialValue.ToString, 2)
            End If
        End If
        ' Matching ignores case, and an unknown type falls through and returns an empty string.
        Select Case UCase(v_sType)
            Case "MONEY"
                ' Sections are positive;negative;zero, so zero shows as "-". The negative section
                ' has no 0 before the point, so -0.5 shows as "(.50)".
                sFormat = "##,###,##0.00;(##,###,##.00);-"
            Case "RATE", "FLOAT"
                ' RATE and FLOAT have no zero section, so zero shows as "0.000000".
                sFormat = "##,###,##0.000000;(##,###,##.000000)"
            Case "PRICE"
                sFormat = "##,###,##0.0000;(##,###,##.0000);-"
            Case "CUST"
                ' With v_iNoDec 3 this gives "##,###,##0.000;(##,###,##0.000)". With 0 it gives
                ' "##,###,##0;(##,###,##0)".
                sFormat = "##,###,##0" & sGroup & ";(##,###,##0" & sGroup & ")"
            Case "DATE"
                sFormat = "dd-MMM-yyyy"
        End Select

        Return sFormat
    End Function
    ''' <summary>
    ''' Wraps each value of one column in ov_sMark and joins them with commas, so rows A and B give
    ''' "'A','B'". An empty table gives two marks, "''" by default.
    ''' </summary>
    Friend Function ConverttoString(ByVal v_DT As DataTable, ByVal v_sColName As String, Optional ByVal ov_sMark As String = "'") As String
        Try
            Dim v_sReturn As String = ""
            If v_DT.Rows.Count < 1 Then
                ConverttoString = ov_sMark & ov_sMark
                Exit Function
            End If
            Dim i As Integer
            For i = 0 To v_DT.Rows.Count - 1
                ' Values of deleted rows are skipped, since reading a deleted row's item raises an
                ' error.
                If v_DT(i).RowState <> DataRowState.Deleted Then
                    v_sReturn = v_sReturn & ov_sMark & v_DT(i).Item(v_sColName) & ov_sMark
                    If i <> v_DT.Rows.Count - 1 Then
                        v_sReturn = v_sReturn & ","
                    End If
                Else
                    If i = v_DT.Rows.Count - 1 Then
                        ' When the last row is deleted, the comma already added after the previous
                        ' live row is cut off. If no live row was seen, the result is two marks.
                        v_sReturn = If(v_sReturn = "", ov_sMark & ov_sMark, v_sReturn.Substring(0, v_sReturn.Length - 1))
                    End If
                End If
            Next
            Return v_sReturn
        Catch ex As Exception
            ' The policy decides whether to rethrow. Otherwise the result is "''" whatever mark
            ' was passed.
            If ExceptionPolicy.HandleException(ex, "PresentationPolicy") Then
                Throw
            End If
            Return "''"
        End Try
    End Function
    Friend Function DbDate(ByVal dt As Date) As String
        ' Builds year, two-digit month and two-digit day with no separators, then a space and the
        ' culture's short time. Right("0" & 3, 2) gives "03" and Right("0" & 12, 2) gives "12".
        DbDate = Year(dt) & Right("0" & Month(dt), 2) & Right("0" & DateAndTime.Day(dt), 2) & " " & FormatDateTime(dt, DateFormat.ShortTime)
    End Function

    Friend Function GetDayCount(ByVal dtmVdate As Date, ByVal dBasis As Double) As Double
        ' Bases 0, 2 and 4 give 360, basis 3 gives 365, basis 1 counts actual days to the same day
        ' a year later, and any other basis gives 1.
        Select Case dBasis
            Case 0
                GetDayCount = 360
            Case 1
                If Month(dtmVdate) = 2 Then
                    Select Case DateAndTime.Day(dtmVdate)
                        Case 28, 29
                            ' For 28 or 29 February the end is the day before 1 March of the next
                            ' year, which avoids building an invalid 29 February. From 29 February
                            ' of a leap year this gives 365, and from 28 February before a leap
                            ' year it gives 366.
                            GetDayCount = DateDiff(DateInterval.Day, dtmVdate, DateAdd(DateInterval.Day, -1, CDate((Year(dtmVdate) + 1) & "-Mar-1")))
                        Case Else
                            GetDayCount = DateDiff(DateInterval.Day, dtmVdate, CDate((Year(dtmVdate) + 1) & "-" & Month(dtmVdate) & "-" & DateAndTime.Day(dtmVdate)))
                    End Select
                Else
                    GetDayCount = DateDiff(DateInterval.Day, dtmVdate, CDate((Year(dtmVdate) + 1) & "-" & Month(dtmVdate) & "-" & DateAndTime.Day(dtmVdate)))
                End If
            Case 2
                GetDayCount = 360
            Case 3
                GetDayCount = 365
            Case 4
                GetDayCount = 360
            Case Else
                GetDayCount = 1
        End Select
    End Function

    Friend Sub ViewReport(ByVal Parameter As String, ByVal v_sPath As String, ByVal v_Controls As Control.ControlCollection)
        Try
            ' Each ';'-separated value becomes a report parameter by position.
            Dim s() As String = Parameter.Split(";")

            Dim v_sValue As String
            Dim v_suserid As String = ""
            Dim v_spass As String = ""
            Dim v_sDatasoure As String = ""
            Dim v_sDatabase As String = ""
            ' The preview control is used only for its logon helpers and is never shown.
            Dim rptForm As New UCRRReportPreview
            Dim connectioninfo As New CrystalDecisions.Shared.ConnectionInfo
            Dim reportdocument As New CrystalDecisions.CrystalReports.Engine.ReportDocument
            Dim CRV As New CrystalDecisions.Windows.Forms.CrystalReportViewer With {.ActiveViewIndex = 0, .BorderStyle = BorderStyle.FixedSingle, .Dock = DockStyle.Fill, .Location = New Point(0, 0), .Name = "CrystalReportViewer"}

            Dim a() = FendarenServices.RadarReportService.GetConnectionInfo
            For i As Integer = 0 To a.Length - 1
                ' Each entry is read as key=value, and the value is the text after the first "=".
                v_sValue = Trim(a(i).Substring(a(i).IndexOf("="c) + 1))
                ' Like with a trailing * is a prefix match on the connection-string key.
                If a(i) Like "Data Source*" Then v_sDatasoure = v_sValue
                If a(i) Like "Initial Catalog*" Then v_sDatabase = v_sValue
                If a(i) Like "User ID*" Then v_suserid = v_sValue
                If a(i) Like "Password*" Then v_spass = v_sValue
            Next

            With connectioninfo
                .ServerName = v_sDatasoure
                .DatabaseName = v_sDatabase
                .UserID = v_suserid
                .Password = v_spass
                .IntegratedSecurity = False
            End With

            reportdocument.Load(v_sPath)
            ' Subreports and the main report are logged on before any parameter is set.
            rptForm.SetDBLogonForSubreports(connectioninfo, reportdocument)
            rptForm.SetDBLogonForReport(connectioninfo, reportdocument)
            ' Parameter 0 first gets the current company ID, but the loop below also starts at
            ' index 0, so s(0) then replaces it.
            reportdocument.SetParameterValue(0, g_CurrentCompanyID)
            For j = 0 To s.GetUpperBound(0)
                reportdocument.SetParameterValue(j, s(j))
            Next

            CRV.ToolPanelView = ToolPanelViewType.None
            CRV.ReportSource = reportdocument
            ' The viewer docks to fill the caller's container, and any failure is shown in a
            ' message box rather than rethrown.
            v_Controls.Add(CRV)

        Catch ex As Exception
            MessageBox.Show(ex.Message, MYLanguage.Str_Error, MessageBoxButtons.OK, MessageBoxIcon.Error)
        End Try
    End Sub


    Friend Function ConvertAllObj(ByVal v_sObjParam As SqlParameter) As String
        If v_sObjParam.SqlValue Is Nothing Then
            Return Nothing
        End If
        ' Returns Nothing only when SqlValue itself is Nothing. Other values go through their own
        ' ToString.
        Return v_sObjParam.SqlValue.ToString
    End Function
    Friend Function GetControlByName(ByVal v_sName As String, ByVal v_CtrlParent As Control) As Control
        For Each ctrl In v_CtrlParent.Controls
            ' Only direct children are searched, and only the child's name is upper-cased, so
            ' v_sName must already be upper case. The first match wins.
            If UCase(ctrl.name) = v_sName Then
                Return ctrl
            End If
        Next
        Return Nothing
    End Function
    ''' <summary>
    ''' Copies each column's name, type and expression plus every row's values into a new table with
    ''' the given name. Keys and constraints are not carried over, and each copied row is added as
    ''' new.
    ''' </summary>
    Public Function ConvertTableSerialization(ByVal v_TableName As String, ByVal v_DT As DataTable) As DataTable
        Dim l_Table As New DataTable(v_TableName)
        Dim l_iRowIndex, l_iColIndex As Integer
        For l_iColIndex = 0 To v_DT.Columns.Count - 1
            l_Table.Columns.Add(v_DT.Columns(l_iColIndex).ColumnName, v_DT.Columns(l_iColIndex).DataType, v_DT.Columns(l_iColIndex).Expression)
        Next
        For l_iRowIndex = 0 To v_DT.Rows.Count - 1
            Dim l_Row As DataRow
            l_Row = l_Table.NewRow
            With v_DT
                For l_iColIndex = 0 To v_DT.Columns.Count - 1
                    l_Row.Item(l_iColIndex) = v_DT(l_iRowIndex)(l_iColIndex)
                Next
            End With
            l_Table.Rows.Add(l_Row)
        Next
        Return l_Table
    End Function

    Public Function GetSuperTips(ByVal v_sTitle As String, ByVal v_sContent As String) As DevExpress.Utils.SuperToolTip
        ' Title and contents are applied together through Setup on a new tooltip each call.
        Dim superTips = New SuperToolTip
        Dim superTipSetupArgs = New SuperToolTipSetupArgs
        superTipSetupArgs.Title.Text = v_sTitle
        superTipSetupArgs.Contents.Text = v_sContent
        superTips.Setup(superTipSetupArgs)

        Return superTips
    End Function
End Module
