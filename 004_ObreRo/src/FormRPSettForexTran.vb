' Takes a table of settlement rows and adds forex columns if they are missing. It fills every row
' with the given rate, settlement currency, currency pair and FXCP value, then shows the rows in
' an editable grid where the user can change currency, rate or amount and tick rows. The settle
' amount is always SCNetProceed2 divided by the exchange rate, rounded to 2 decimals away from
' zero. DTForex holds the caller's own table object, so grid edits land in that table. After the
' form closes, ReturnForexDT gives the table with its DefaultView filtered to ticked rows (Save),
' or Nothing (Cancel).
Imports DevExpress.XtraGrid.Views.Base
Imports DevExpress.XtraGrid.Views.Grid
Imports Microsoft.Practices.EnterpriseLibrary.ExceptionHandling
Imports PelnoVik

Public Class FormRPSettForexTran
    Sub New(ByVal v_DT As DataTable, ByVal v_sSettCurr As String, ByVal v_dtAccDate As Date, ByVal v_dExchangeRate As Double, ByVal v_DFXCP As String)
        'This call is required by the designer
        InitializeComponent()

        'Add any initialization after the InitializeComponent()
        Me.ApplyUIText()
        ' Runs after the captions are set and binds the prepared table to the grid, so the grid
        ' shows data as soon as the form opens.
        Me.Initialize(v_DT, v_sSettCurr, v_dtAccDate, v_dExchangeRate, v_DFXCP)


    End Sub
    Private dCustomSum As Double
    Private iTtlChecked As Integer = 0
    ''' <summary>
    ''' Set to the caller's table by Initialize; Save filters its DefaultView and Cancel clears it,
    ''' so its state at close is what the caller receives.
    ''' </summary>
    Private DTForex As New DataTable

    ''' <summary>
    ''' Pulls every visible caption, column header and button tip from MYLanguage so the form
    ''' follows the current UI language.
    ''' </summary>
    Private Sub ApplyUIText()
        Me.Text = MYLanguage.Hdr_ForexTransactionUpload
        LbTitle.Text = MYLanguage.Hdr_SettForexTrn
        LbSubTitle.Text = MYLanguage.Str_SettForexTrn

        'Grid
        gccStockCode.Caption = MYLanguage.Col_StockCode
        gccSettDate.Caption = MYLanguage.Col_SettleDate
        gccProceed.Caption = MYLanguage.Col_Proceed

        gccSettCurrency.Caption = MYLanguage.Col_SettleCurrency
        gccStockCurrency.Caption = MYLanguage.Col_StockCurrency
        gccCurrencyPair.Caption = MYLanguage.Col_CurrencyPair
        gccExchangeRate.Caption = MYLanguage.Col_ExchangeRate
        gccSettleAmt.Caption = MYLanguage.Col_SettleAmount
        gccSelect.Caption = MYLanguage.Col_Select
        gccFundCode.Caption = MYLanguage.Col_FundCode

        chkForexAll.Text = MYLanguage.Str_SelectAll
        btnSave.Text = MYLanguage.Btn_SaveToCache
        btnCancel.Text = MYLanguage.Btn_Cancel
        btnSave.SuperTip = GetSuperTips(MYLanguage.Stt_SavetoCache, MYLanguage.Stc_SavetoCache)
        btnCancel.SuperTip = GetSuperTips(MYLanguage.Stt_Cancel, MYLanguage.Stc_Cancel)


    End Sub

    ''' <summary>
    ''' v_sSettCurr must look like "AAA/BBB", because both halves are read; without a "/" the read
    ''' of index 1 throws and the error goes to PresentationPolicy.
    ''' </summary>
    Function Initialize(ByVal v_DT As DataTable, ByVal v_sSettCurr As String, ByVal v_dtAccDate As Date, ByVal v_dExchangeRate As Double, ByVal v_DFXCP As String)
        Try
            Dim SplitSettcur As String() = v_sSettCurr.Split("/")
            DTForex = v_DT
            ' Columns are added only when missing, so a table reused from an earlier run keeps its
            ' columns; the loop below still resets their values.
            If Not DTForex.Columns.Contains("SelectionFX") Then
                Dim sumCol As DataColumn
                sumCol = New DataColumn("SelectionFX", GetType(Boolean))
                DTForex.Columns.Add(sumCol)
                ' Column defaults apply only to rows added later; rows already in the table get
                ' their values from the loop below.
                sumCol.DefaultValue = 0
            End If
            If Not DTForex.Columns.Contains("ExchangeRate") Then
                Dim sumCol As DataColumn
                sumCol = New DataColumn("ExchangeRate", GetType(Double))
                DTForex.Columns.Add(sumCol)
                sumCol.DefaultValue = v_dExchangeRate
            End If
            If Not DTForex.Columns.Contains("SettCurrency") Then
                Dim sumCol As DataColumn
                sumCol = New DataColumn("SettCurrency", GetType(String))
                DTForex.Columns.Add(sumCol)
                sumCol.DefaultValue = SplitSettcur(0)
            End If
            If Not DTForex.Columns.Contains("SettleAmt") Then
                Dim sumCol As DataColumn
                sumCol = New DataColumn("SettleAmt", GetType(Double))
                DTForex.Columns.Add(sumCol)
                sumCol.DefaultValue = 1
            End If
            If Not DTForex.Columns.Contains("CurrencyPair") Then
                Dim sumCol As DataColumn
                sumCol = New DataColumn("CurrencyPair", GetType(String))
                DTForex.Columns.Add(sumCol)
                sumCol.DefaultValue = v_sSettCurr
            End If
            ' Example with pair "USD/HKD" and rate 7.8: a row with StockCurrency "HKD" and
            ' SCNetProceed2 1000 gets SettCurrency "USD" and SettleAmt 1000/7.8 = 128.205… →
            ' 128.21. A row with StockCurrency "USD" gets SettCurrency "HKD" instead.
            For i As Integer = 0 To DTForex.Rows.Count - 1
                DTForex.AsEnumerable().ElementAtOrDefault(i)("SelectionFX") = False
                DTForex.AsEnumerable().ElementAtOrDefault(i)("ExchangeRate") = v_dExchangeRate
                DTForex.AsEnumerable().ElementAtOrDefault(i)("SettleAmt") = Math.Round((DTForex.AsEnumerable().ElementAtOrDefault(i)("SCNetProceed2") / DTForex.AsEnumerable().ElementAtOrDefault(i)("ExchangeRate")), 2, MidpointRounding.AwayFromZero)
                DTForex.AsEnumerable().ElementAtOrDefault(i)("SettCurrency") = IIf(DTForex.AsEnumerable().ElementAtOrDefault(i)("StockCurrency") = SplitSettcur(1), SplitSettcur(0), SplitSettcur(1)).ToString
                DTForex.AsEnumerable().ElementAtOrDefault(i)("CurrencyPair") = v_sSettCurr
                ' FXCP is not added above, so the incoming table must already have this column.
                DTForex.AsEnumerable().ElementAtOrDefault(i)("FXCP") = v_DFXCP
            Next

            gcForexTrn.DataSource = DTForex
            gcForexTrnView.BestFitColumns()
        Catch ex As Exception
            If ExceptionPolicy.HandleException(ex, "PresentationPolicy") Then
                Throw
            End If
        End Try
    End Function

    ''' <summary>
    ''' Each time focus moves to a row, the settlement currency dropdown is rebuilt from the
    ''' currency lookup, clearing it first so codes do not pile up.
    ''' </summary>
    Private Sub gcForexTrnView_FocusedRowChanged(sender As Object, e As FocusedRowChangedEventArgs) Handles gcForexTrnView.FocusedRowChanged
        Try
            ' Leaves early when the grid is empty or nothing is focused, which skips the lookup
            ' call.
            If gcForexTrnView.GetRow(0) Is Nothing Or gcForexTrnView.GetFocusedRow Is Nothing Then
                Exit Sub
            End If

            Dim DTRef As New RS_UtilityService.dsCALSAVOGeneral.GeneralLookUpDataTable
            DTRef = FendarenServices.UtilityService.GetLookUpData("qCurrencyCode|CurrencyName", "aaDORDAVIOCurrencyCalsavo", "", "", Nothing, Nothing)
            gccCmbSettCurrency.Items.Clear()
            For j As Integer = 0 To DTRef.Rows.Count - 1
                gccCmbSettCurrency.Items.Add(DTRef(j)("qCurrencyCode"))
            Next

        Catch ex As Exception
            If ExceptionPolicy.HandleException(ex, "PresentationPolicy") Then
                Throw
            End If
        End Try
    End Sub

    ''' <summary>
    ''' Keeps SettleAmt in step with the row's rate. A new settlement currency fetches a fresh rate;
    ''' a typed rate reuses the new value. A typed SettleAmt is kept as entered but forced to 0 when
    ''' it is not numeric.
    ''' </summary>
    Private Sub gcForexTrnView_CellValueChanged(sender As Object, e As CellValueChangedEventArgs) Handles gcForexTrnView.CellValueChanged
        Try
            If e.Column.Name = "gccSettCurrency" Then
                If IsNumeric(gcForexTrnView.GetFocusedRowCellValue("ExchangeRate")) Then
                    ' The rate is looked up for the row's PayDate, from SettCurrency to
                    ' StockCurrency. SettleAmt is then recomputed from that fetched rate with the
                    ' same rounding as Initialize.
                    gcForexTrnView.SetFocusedRowCellValue("ExchangeRate", FendarenServices.UtilityService.GetExchangeRate(gcForexTrnView.GetFocusedRowCellValue("PayDate"), gcForexTrnView.GetFocusedRowCellValue("SettCurrency"), gcForexTrnView.GetFocusedRowCellValue("StockCurrency"), 1, "T", 2, "", "", 1))
                    gcForexTrnView.SetFocusedRowCellValue("SettleAmt", Math.Round(gcForexTrnView.GetFocusedRowCellValue("SCNetProceed2") / gcForexTrnView.GetFocusedRowCellValue("ExchangeRate"), 2, MidpointRounding.AwayFromZero))
                Else
                    gcForexTrnView.SetFocusedRowCellValue("ExchangeRate", 0)
                End If
            End If
            If e.Column.Name = "gccExchangeRate" Then
                If IsNumeric(gcForexTrnView.GetFocusedRowCellValue("ExchangeRate")) Then
                    ' e.Value is the rate just typed, so the amount uses the new rate directly.
                    gcForexTrnView.SetFocusedRowCellValue("SettleAmt", Math.Round(gcForexTrnView.GetFocusedRowCellValue("SCNetProceed2") / e.Value, 2, MidpointRounding.AwayFromZero))
                Else
                    gcForexTrnView.SetFocusedRowCellValue("ExchangeRate", 0)
                End If
            End If
            If e.Column.Name = "gccSettleAmt" Then
                If Not IsNumeric(gcForexTrnView.GetFocusedRowCellValue("SettleAmt")) Then
                    gcForexTrnView.SetFocusedRowCellValue("SettleAmt", 0)
                End If
            End If
        Catch ex As Exception
            If ExceptionPolicy.HandleException(ex, "PresentationPolicy") Then
                Throw
            End If
        End Try
    End Sub
    ''' <summary>
    ''' Meant to be read after the form closes; it returns Nothing if the user cancelled.
    ''' </summary>
    Function ReturnForexDT() As DataTable
        Return DTForex
    End Function

    Private Sub btnSave_Click(sender As Object, e As EventArgs) Handles btnSave.Click
        Try
            ' Only the view is filtered; the table still holds all rows, so the caller must read
            ' DefaultView to get just the ticked ones.
            DTForex.DefaultView.RowFilter = $"SelectionFX = TRUE"
            Me.Close()
        Catch ex As Exception
            If ExceptionPolicy.HandleException(ex, "PresentationPolicy") Then
                Throw
            End If
        End Try
    End Sub

    Private Sub btnCancel_Click(sender As Object, e As EventArgs) Handles btnCancel.Click
        Try
            ' Clearing the field is how a cancel is signalled to the caller through ReturnForexDT.
            DTForex = Nothing
            Me.Close()
        Catch ex As Exception
            If ExceptionPolicy.HandleException(ex, "PresentationPolicy") Then
                Throw
            End If
        End Try
    End Sub

    ''' <summary>
    ''' Blocks editing of every cell in a row whose StockCurrency matches neither side of its
    ''' CurrencyPair. For example, with "USD/HKD" a "JPY" row stays read-only.
    ''' </summary>
    Private Sub gcForexTrnView_ShowingEditor(sender As Object, e As System.ComponentModel.CancelEventArgs) Handles gcForexTrnView.ShowingEditor
        Try
            Dim DF As GridView = CType(sender, GridView)
            Dim StockCur As String = DF.GetFocusedRowCellValue("StockCurrency")
            Dim CurPair As String() = DF.GetFocusedRowCellValue("CurrencyPair").ToString.Split("/")
            If StockCur <> CurPair(0) And StockCur <> CurPair(1) Then
                e.Cancel = True
            End If
        Catch ex As Exception
            If ExceptionPolicy.HandleException(ex, "PresentationPolicy") Then
                Throw
            End If

        End Try
    End Sub

    ''' <summary>
    ''' Applies the select-all state to each row the grid currently shows. Each view row handle is
    ''' mapped to its index in the table, so sorting or filtering still updates the right DataTable
    ''' row.
    ''' </summary>
    Private Sub chkForexAll_CheckedChanged(sender As Object, e As EventArgs) Handles chkForexAll.CheckedChanged
        Try
            For x As Integer = 0 To gcForexTrnView.RowCount - 1
                Dim rowhandle2 As Integer = gcForexTrnView.ViewRowHandleToDataSourceIndex(x)
                DTForex.AsEnumerable().ElementAtOrDefault(rowhandle2)("SelectionFX") = chkForexAll.Checked
            Next
            GridView1.BestFitColumns()
        Catch ex As Exception
            If ExceptionPolicy.HandleException(ex, "PresentationPolicy") Then
                Throw
            End If
        End Try
    End Sub

    ''' <summary>
    ''' Highlights ticked rows in yellow and paints all other rows white; the colour is worked out
    ''' per row from its SelectionFX value.
    ''' </summary>
    Private Sub gcForexTrnView_RowStyle(sender As Object, e As RowStyleEventArgs) Handles gcForexTrnView.RowStyle
        Try
            If CBool(sender.GetRowCellValue(e.RowHandle, "SelectionFX")) Then
                e.Appearance.BackColor = Color.Yellow
            Else
                e.Appearance.BackColor = Color.White
            End If
        Catch ex As Exception
            If ExceptionPolicy.HandleException(ex, "PresentationPolicy") Then
                Throw
            End If
        End Try
    End Sub
End Class
