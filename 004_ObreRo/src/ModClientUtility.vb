' Shared WinForms helpers for DevExpress lookup editors and DataTables: field-role colours, sizing
' lookup popup columns to their text, reading an editor value with a fallback, adding typed
' DataTable columns from a compact spec, and binding a lookup editor's columns and data. SetCMB
' ties these together by defining columns, binding the table, then calling BestFitColumns to size
' the popup. Every multi-entry spec separates entries with "|".
Imports Microsoft.Practices.EnterpriseLibrary.ExceptionHandling
Imports DevExpress.XtraEditors
Imports DevExpress.XtraEditors.Controls
Imports DevExpress.XtraGrid
Imports DevExpress.XtraGrid.Views.Grid
Imports DevExpress.XtraGrid.Columns
Imports DevExpress.XtraPivotGrid
Imports DevExpress.XtraCharts.Designer
Imports DevExpress.XtraCharts


Partial Module ModClientUtility

    Friend ReadOnly color_Key As System.Drawing.Color = System.Drawing.Color.PeachPuff
    Friend ReadOnly color_Req As System.Drawing.Color = System.Drawing.Color.LightGoldenrodYellow
    Friend ReadOnly color_Opt As System.Drawing.Color = System.Drawing.Color.Transparent
    Friend ReadOnly color_Lock As System.Drawing.Color = System.Drawing.Color.Gainsboro

    Friend ReadOnly color_Attention As System.Drawing.Color = System.Drawing.Color.Red

    ''' <summary>
    ''' Sizes only visible columns. Hidden columns keep their width and are left out of the popup
    ''' total.
    ''' </summary>
    Friend Sub BestFitColumns(ByRef lookUpEdit As DevExpress.XtraEditors.LookUpEdit)

        If lookUpEdit.Properties.Columns.Count = 0 Then
            Exit Sub
        End If

        Dim widthSum As Integer = 0, width As Integer = 0


        Dim g As Graphics = lookUpEdit.CreateGraphics

        For i As Integer = 0 To lookUpEdit.Properties.Columns.Count - 1
            With lookUpEdit.Properties.Columns(i)
                If .Visible Then
                    ' Five extra characters are measured as padding, then trimmed off again below,
                    ' so each column ends up a little wider than its caption or data.
                    .Caption &= "00000"
                    width = lookUpEdit.Properties.MeasureColumn(g, lookUpEdit.Properties.Columns(i))
                    .Width = width
                    widthSum += width
                    .Caption = Left(.Caption, Len(.Caption) - 5)
                End If
            End With
        Next
        g.Dispose()
        ' Adds room for the vertical scrollbar plus 4 pixels so the last column isn't covered. For
        ' example, widths 80 and 120 with a 17-pixel scrollbar give 221.
        lookUpEdit.Properties.PopupWidth = widthSum + SystemInformation.VerticalScrollBarWidth + 4
    End Sub

    ''' <summary>
    ''' EditValue is late-bound, so any object exposing it works. A null value, a missing member or
    ''' a failed CStr all return the default because every exception is caught.
    ''' </summary>
    Friend Function CheckNothing(ByVal v_cmb As Object, ByVal v_sDefaultValue As String) As String
        Try
            If IsNothing(v_cmb.EditValue) Then
                ' Throwing sends the null case into the same default-returning branch.
                Throw New Exception("")
            Else
                Return CStr(v_cmb.EditValue)
            End If
        Catch ex As Exception
            Return v_sDefaultValue
        End Try
    End Function


    ''' <summary>
    ''' Each "|" entry is "Name[,Type[,Default]]". A missing or unknown type gives a String column,
    ''' so "ID,INTEGER,0|Title" adds Int32 "ID" with default 0 and String "Title". Columns are added
    ''' to the passed table, which is also returned.
    ''' </summary>
    Friend Function QuickDTColumn(ByVal v_DT As DataTable, ByVal v_ColList As String) As DataTable
        Dim Datasplit() As String = v_ColList.Split("|")
        Dim Data() As String
        Dim col As System.Data.DataColumn
        Dim sType As String
        Dim sColName As String
        Dim sDefVal As String = ""
        Dim Typ As Type = GetType(System.String)

        For i As Integer = 0 To Datasplit.Length - 1
            Data = Datasplit(i).Split(",")
            'Colonne name
            sColName = Data(0)
            'Colone type
            sType = "STRING"
            If Data.Length >= 2 Then sType = Data(1)
            'Colonne default value
            sDefVal = ""
            If Data.Length >= 3 Then sDefVal = Data(2)

            Select Case UCase(sType)
                Case "INTEGER"
                    Typ = GetType(System.Int32)
                    ' The cast only checks that the text parses; the result is stored back into a
                    ' String variable, and bad text throws here.
                    If sDefVal <> "" Then sDefVal = CType(sDefVal, Int32)
                Case "DOUBLE"
                    Typ = GetType(Double)
                    If sDefVal <> "" Then sDefVal = CType(sDefVal, Double)
                Case "DECIMAL"
                    Typ = GetType(Decimal)
                    If sDefVal <> "" Then sDefVal = CType(sDefVal, Decimal)
                Case "DATE"
                    Typ = GetType(DateTime)
                    If sDefVal <> "" Then sDefVal = CDate(sDefVal)
                Case "SHORT"
                    Typ = GetType(System.Int16)
                    If sDefVal <> "" Then sDefVal = CType(sDefVal, Int16)
                Case "BOOLEAN"
                    Typ = GetType(Boolean)
                    If sDefVal <> "" Then sDefVal = CType(sDefVal, Boolean)
                Case Else
                    Typ = GetType(String)
                    sDefVal = sDefVal
            End Select
            col = New System.Data.DataColumn(sColName, Typ)
            ' An empty default sets no DefaultValue.
            If sDefVal <> "" Then col.DefaultValue = sDefVal
            v_DT.Columns.Add(col)
        Next
        Return v_DT
    End Function


    ''' <summary>
    ''' Field names, captions and widths are "|" lists aligned by index. The loop runs over the
    ''' captions, so shorter field or width lists raise an error that goes to the policy below.
    ''' </summary>
    Friend Sub SetCMB(ByVal v_ObjCMB As Object, ByVal v_DT As DataTable, ByVal v_sCol As String, ByVal v_sColName As String, ByVal v_sWidth As String, Optional ByVal o_iValMemberCol As Integer = 0, Optional ByVal o_iDispMemberCol As Integer = 1)
        Try
            Dim i As Integer
            Dim DataSplit() As String = v_sCol.Split("|")
            Dim NameSplit() As String = v_sColName.Split("|")
            Dim WidthSplit() As String = v_sWidth.Split("|")
            With v_ObjCMB.Properties
                If .Columns.Count > 0 Then .Columns.Clear()

                For i = 0 To NameSplit.Length - 1
                    ' Keeps only the text before "=", so "CODE=Code" binds field "CODE".
                    If DataSplit(i).Contains("=") Then DataSplit(i) = Left(DataSplit(i), InStr(DataSplit(i), "=") - 1)
                    .Columns.Add(New LookUpColumnInfo(DataSplit(i), CInt(WidthSplit(i)), NameSplit(i)))
                Next
                .ValueMember = DataSplit(o_iValMemberCol)
                .DisplayMember = DataSplit(o_iDispMemberCol)
                .DataSource = v_DT
            End With

            ' Sizing or clearing failures are ignored so the binding already made stays in place.
            Try
                BestFitColumns(v_ObjCMB)
                ' Clears the selection so the editor starts empty after binding.
                v_ObjCMB.EditValue = Nothing
            Catch
            End Try

        Catch ex As Exception
            ' The Enterprise Library policy decides whether the exception is rethrown to the
            ' caller.
            If ExceptionPolicy.HandleException(ex, "PresentationPolicy") Then
                Throw
            End If
        End Try
    End Sub

End Module
