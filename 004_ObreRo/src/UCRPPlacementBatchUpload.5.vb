Imports DevExpress.XtraGrid.Views.Grid
Imports System.Web
Imports DevExpress.Data.Filtering

Imports System.Net.Mail
Imports FendarenControls.Popup
Imports System.Data.OleDb
Imports FendarenCommonLib.TZone
Imports Microsoft.Office.Core
Imports Microsoft.Office.Interop
Imports PelnoVik
Imports Microsoft.Practices.EnterpriseLibrary.ExceptionHandling

Imports NordeTor

Partial Public Class UCRPPlacementBatchUpload
    Inherits DevExpress.XtraEditors.XtraUserControl


    Private Function GetMaxRecord(v_ObjSheet As Excel.Worksheet) As Integer

        Try


            Dim xlApp As Excel.Application
            xlApp = New Excel.Application
            Dim xlWorkSheet1 As Excel.Worksheet = v_ObjSheet

            ' CountA counts every non-empty cell in column B, whatever its row. Blank cells
            ' between filled rows are skipped, so a gap makes the result smaller than the last
            ' filled row number.
            Return CInt(xlApp.WorksheetFunction.CountA(xlWorkSheet1.Range("B:B")))

        Catch ex As Exception

            ' The exception is rethrown only when the policy asks for it. Otherwise the function
            ' falls through and returns 0, so callers see an empty sheet.
            If ExceptionPolicy.HandleException(ex, "PresentationPolicy") Then
                Throw
            End If

        End Try

    End Function
    ''' <summary>
    ''' Adds the placement columns to the given table. Calling it twice on the same table throws,
    ''' because the column names would repeat.
    ''' </summary>
    Private Sub AddDTColumn(ByRef dtCol As System.Data.DataTable)
        dtCol.Columns.Add(New DataColumn("group", GetType(System.String)))
        dtCol.Columns.Add(New DataColumn("selection", GetType(System.Boolean)))
        dtCol.Columns.Add(New DataColumn("rollflag", GetType(System.Int32)))


        dtCol.Columns.Add(New DataColumn("fund", GetType(System.String)))
        dtCol.Columns.Add(New DataColumn("matureprinciple", GetType(System.Double)))
        dtCol.Columns.Add(New DataColumn("matureprofit", GetType(System.Double)))
        dtCol.Columns.Add(New DataColumn("tenor", GetType(Integer)))
        dtCol.Columns.Add(New DataColumn("placedate", GetType(System.DateTime)))
        dtCol.Columns.Add(New DataColumn("maturedate", GetType(System.DateTime)))
        dtCol.Columns.Add(New DataColumn("amount", GetType(Double)))
        dtCol.Columns.Add(New DataColumn("rate", GetType(Double)))
        dtCol.Columns.Add(New DataColumn("profit", GetType(Double)))
        dtCol.Columns.Add(New DataColumn("adjustment", GetType(Double)))
        dtCol.Columns.Add(New DataColumn("total", GetType(Double)))
        dtCol.Columns.Add(New DataColumn("cashleft", GetType(Double)))
        dtCol.Columns.Add(New DataColumn("dealer", GetType(String)))
        dtCol.Columns.Add(New DataColumn("fi", GetType(String)))
        dtCol.Columns.Add(New DataColumn("cashtype", GetType(String)))
        dtCol.Columns.Add(New DataColumn("currency", GetType(String)))
        dtCol.Columns.Add(New DataColumn("bankacc", GetType(String)))
        dtCol.Columns.Add(New DataColumn("accplacedate", GetType(System.DateTime)))
        dtCol.Columns.Add(New DataColumn("accmaturedate", GetType(System.DateTime)))
        dtCol.Columns.Add(New DataColumn("valuationmethod", GetType(System.Int32)))
        dtCol.Columns.Add(New DataColumn("remark", GetType(System.String)))
        dtCol.Columns.Add(New DataColumn("stock", GetType(System.String)))
        dtCol.Columns.Add(New DataColumn("custodian", GetType(System.String)))
        dtCol.Columns.Add(New DataColumn("keyinby", GetType(System.String)))
        dtCol.Columns.Add(New DataColumn("keyindate", GetType(System.DateTime)))

        ' Limit columns and fundamount are Decimal, while amount, rate and profit are Double.
        ' Values moved between them need an explicit conversion.
        dtCol.Columns.Add(New DataColumn("Veto", GetType(System.String)))
        dtCol.Columns.Add(New DataColumn("LimitTenor", GetType(Decimal)))
        dtCol.Columns.Add(New DataColumn("LimitThreshold", GetType(Decimal)))
        dtCol.Columns.Add(New DataColumn("LimitRuleMax", GetType(Decimal)))
        dtCol.Columns.Add(New DataColumn("TempTranID", GetType(System.String)))
        dtCol.Columns.Add(New DataColumn("fundamount", GetType(Decimal)))

        dtCol.Columns.Add(New DataColumn("breachid", GetType(System.String)))
        dtCol.Columns.Add(New DataColumn("cycle", GetType(Integer)))
    End Sub

End Class
