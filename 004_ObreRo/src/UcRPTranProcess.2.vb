' Runs transaction upload processes for a chosen business cycle, in either an internal mode or an
' external-manager mode picked in CmbIntExt. Changing the mode or the cycle sets the business date
' and rebuilds the matching grid. Internal mode lists a fixed set of product uploads to tick in
' the iProcess column. External mode lists managers from a service, looks for each manager's Excel
' file, and sets per-product upload totals beside counts of trades already booked for that date.
' BtnProcess confirms the run and hands over to RunProcess. Every handler passes exceptions to the
' "PresentationPolicy" exception policy, which decides whether they are rethrown.
Imports Microsoft.VisualBasic.FileIO
Imports System.IO
Imports DevExpress.Spreadsheet
Imports DevExpress.Utils.Layout
Imports System.Data.SqlClient
Imports PelnoVik
Imports DevExpress.XtraReports.UI
Imports DevExpress.XtraEditors
Imports Microsoft.Office.Interop
Imports Microsoft.Practices.EnterpriseLibrary.ExceptionHandling

Partial Public Class UcRPTranProcess
    Inherits DevExpress.XtraEditors.XtraUserControl

    ''' <summary>
    ''' Created with the control through Office interop, so building this control starts an Excel
    ''' automation instance.
    ''' </summary>
    Dim xlApp As New Excel.Application

    ''' <summary>
    ''' The bond, cash and equity tables are shared by the whole control. Their columns are defined
    ''' once in the constructor, and LoadGridExt empties their rows on each external reload.
    ''' </summary>
    Dim DTBnd As New DataTable("BND")
    Dim DTCsh As New DataTable("CSH")
    Dim DTEqt As New DataTable("EQT")

    ''' <summary>
    ''' Controls must exist before ApplyUIText and Init touch them, so InitializeComponent comes
    ''' first. The table schemas are built afterwards.
    ''' </summary>
    Sub New()

        Try
            ' This call is required by the designer.
            InitializeComponent()
            ApplyUIText()
            Call Init()

            ' Bond rows hold trade figures such as face value, price, yield, proceeds and accrued
            ' interest, plus trade and value dates. Like the other two tables, the schema ends
            ' with a Select flag and the manager code.
            Dim col1 As New DataColumn("qStockCode", GetType(System.String))
            DTBnd.Columns.Add(col1)

            Dim col2 As New DataColumn("qFundCode", GetType(System.String))
            DTBnd.Columns.Add(col2)

            Dim col3 As New DataColumn("TradeDate", GetType(System.DateTime))
            DTBnd.Columns.Add(col3)

            Dim col4 As New DataColumn("qTrnCode", GetType(System.String))
            DTBnd.Columns.Add(col4)

            Dim col5 As New DataColumn("FaceValue", GetType(System.Double))
            DTBnd.Columns.Add(col5)

            Dim col6 As New DataColumn("Cost", GetType(System.Double))
            DTBnd.Columns.Add(col6)

            Dim col7 As New DataColumn("Price", GetType(System.Double))
            DTBnd.Columns.Add(col7)

            Dim col8 As New DataColumn("Yield", GetType(System.Double))
            DTBnd.Columns.Add(col8)

            Dim col9 As New DataColumn("Proceed", GetType(System.Double))
            DTBnd.Columns.Add(col9)

            Dim col10 As New DataColumn("AccInt", GetType(System.Double))
            DTBnd.Columns.Add(col10)

            Dim col11 As New DataColumn("ValueDate", GetType(System.DateTime))
            DTBnd.Columns.Add(col11)

            Dim col12 As New DataColumn("Select", GetType(System.Boolean))
            DTBnd.Columns.Add(col12)

            Dim col00 As New DataColumn("MngCode", GetType(System.String))
            DTBnd.Columns.Add(col00)


            ' The cash schema repeats the transaction, fund and stock codes, and adds a maturity
            ' date, a counterparty code and a rate.
            Dim col111 As New DataColumn("qTrnCode", GetType(System.String))
            DTCsh.Columns.Add(col111)

            Dim col112 As New DataColumn("qFundCode", GetType(System.String))
            DTCsh.Columns.Add(col112)

            Dim col113 As New DataColumn("qStockCode", GetType(System.String))
            DTCsh.Columns.Add(col113)

            Dim col114 As New DataColumn("TradeDate", GetType(System.DateTime))
            DTCsh.Columns.Add(col114)

            Dim col115 As New DataColumn("MaturityDate", GetType(System.DateTime))
            DTCsh.Columns.Add(col115)

            Dim col116 As New DataColumn("xCPCode", GetType(System.String))
            DTCsh.Columns.Add(col116)

            Dim col117 As New DataColumn("Rate", GetType(System.Double))
            DTCsh.Columns.Add(col117)

            ' FaceValue is a String in this table, unlike the Double FaceValue in the bond table,
            ' so any code reading it as a number must convert it.
            Dim col1171 As New DataColumn("FaceValue", GetType(System.String))
            DTCsh.Columns.Add(col1171)

            Dim col1172 As New DataColumn("FoCshAccruedValuation", GetType(System.Int32))
            DTCsh.Columns.Add(col1172)

            Dim col118 As New DataColumn("Select", GetType(System.Boolean))
            DTCsh.Columns.Add(col118)

            Dim col000 As New DataColumn("MngCode", GetType(System.String))
            DTCsh.Columns.Add(col000)

            ' The equity schema carries allotted quantity and price, net proceeds, the separate
            ' fee and duty amounts, a settle date and a counterparty code.
            Dim col222 As New DataColumn("qTrnCode", GetType(System.String))
            DTEqt.Columns.Add(col222)

            Dim col333 As New DataColumn("qFundCode", GetType(System.String))
            DTEqt.Columns.Add(col333)

            Dim col334 As New DataColumn("qStockCode", GetType(System.String))
            DTEqt.Columns.Add(col334)

            Dim col335 As New DataColumn("TradeDate", GetType(System.DateTime))
            DTEqt.Columns.Add(col335)

            Dim col336 As New DataColumn("AlloQty", GetType(System.Double))
            DTEqt.Columns.Add(col336)

            Dim col337 As New DataColumn("NetProceed", GetType(System.Double))
            DTEqt.Columns.Add(col337)

            Dim col338 As New DataColumn("BrokerageFee", GetType(System.Double))
            DTEqt.Columns.Add(col338)

            Dim col339 As New DataColumn("ClearingFee", GetType(System.Double))
            DTEqt.Columns.Add(col339)

            Dim col340 As New DataColumn("StampDuty", GetType(System.Double))
            DTEqt.Columns.Add(col340)

            Dim col341 As New DataColumn("SettleDate", GetType(System.DateTime))
            DTEqt.Columns.Add(col341)

            Dim col342 As New DataColumn("AlloPrice", GetType(System.Double))
            DTEqt.Columns.Add(col342)

            Dim col343 As New DataColumn("GSTFee", GetType(System.Double))
            DTEqt.Columns.Add(col343)

            Dim col344 As New DataColumn("OtherFee", GetType(System.Double))
            DTEqt.Columns.Add(col344)

            Dim col345 As New DataColumn("qCPCode", GetType(System.String))
            DTEqt.Columns.Add(col345)

            Dim col346 As New DataColumn("Select", GetType(System.Boolean))
            DTEqt.Columns.Add(col346)

            Dim col0 As New DataColumn("MngCode", GetType(System.String))
            DTEqt.Columns.Add(col0)

        Catch ex As Exception
            ' HandleException returns True when the policy wants the exception rethrown. A bare
            ' Throw keeps the original stack trace.
            If ExceptionPolicy.HandleException(ex, "PresentationPolicy") Then Throw
        End Try

    End Sub

#Region "Forms Control"

    ''' <summary>
    ''' Nothing runs unless the validation provider passes and the user confirms. The list of
    ''' external uploads is cleared before the confirmation appears.
    ''' </summary>
    Private Sub BtnProcess_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles BtnProcess.Click
        Try
            If DvpTranProcess.Validate Then
                ListExtUpload.Items.Clear()
                If XtraMessageBox.Show(MYLanguage.Str_ConfirmTranProcess, MYLanguage.Stt_Process, MessageBoxButtons.YesNo, MessageBoxIcon.Question) = Windows.Forms.DialogResult.Yes Then
                    ' The completed counter is reset before each run, so progress counts start at
                    ' zero.
                    iCompletedCount = 0
                    ' In internal mode, the run is refused when the grid is empty or when no row
                    ' has iProcess set to 1. For example, eight listed uploads with none ticked
                    ' show the no-item message and stop.
                    If CmbIntExt.SelectedIndex = 0 Then
                        If DvpTranProcess.Validate Then
                            If GvTranInt.RowCount = 0 Then
                                XtraMessageBox.Show(MYLanguage.Str_SelectProcessToRun, MYLanguage.Str_NoProcessSelected, MessageBoxButtons.OK, MessageBoxIcon.Exclamation)
                                Exit Sub
                            ElseIf DirectCast(GridTranInt.DataSource, DataTable).Select("iProcess=1").Length = 0 Then
                                XtraMessageBox.Show(MYLanguage.Str_SelectItemToRun, MYLanguage.Str_NoItemSelected, MessageBoxButtons.OK, MessageBoxIcon.Exclamation)
                                Exit Sub
                            End If

                            RunProcess()

                        End If

                    ElseIf CmbIntExt.SelectedIndex = 1 Then

                        ' External mode skips the row checks and goes straight to RunProcess.
                        RunProcess()

                    End If
                End If

            End If
        Catch ex As Exception
            If ExceptionPolicy.HandleException(ex, "PresentationPolicy") Then Throw
        End Try
    End Sub

    ''' <summary>
    ''' Both grids fill the same space, so only the one for the chosen mode is shown. The external
    ''' manager panel is visible only in external mode. The cycle is reset to its first entry before
    ''' the grid reloads.
    ''' </summary>
    Private Sub CmbIntExt_SelectedIndexChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles CmbIntExt.SelectedIndexChanged
        Try
            If CmbIntExt.SelectedIndex = 0 Then
                CmbCycle.SelectedIndex = 0
                PnExternalManager.Visible = False
                GridTranInt.Visible = True
                GridTranExt.Visible = False
                LoadGridInt()

            ElseIf CmbIntExt.SelectedIndex = 1 Then
                PnExternalManager.Visible = True
                CmbCycle.SelectedIndex = 0
                GridTranExt.Visible = True
                GridTranInt.Visible = False
                LoadGridExt()

            End If
        Catch ex As Exception
            If ExceptionPolicy.HandleException(ex, "PresentationPolicy") Then Throw
        End Try
    End Sub

    Private Sub CmbCycle_TextChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles CmbCycle.TextChanged
        Try
            ' The business date comes from the selected cycle index. The grid is then reloaded,
            ' because external file names and done counts both depend on that date.
            DtBizDate.DateTime = FendarenServices.UtilityService.GetBoBizDate(CmbCycle.SelectedIndex, 0)
            If CmbIntExt.SelectedIndex = 0 Then
                Call LoadGridInt()
            ElseIf CmbIntExt.SelectedIndex = 1 Then
                Call LoadGridExt()
            End If
        Catch ex As Exception
            If ExceptionPolicy.HandleException(ex, "PresentationPolicy") Then Throw
        End Try
    End Sub

    Private Sub BtnMapFundCode_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles BtnMapFundCode.Click
        Try
            Dim dlg As New FormCTMMapFundList
            dlg.ShowDialog()
        Catch ex As Exception
            If ExceptionPolicy.HandleException(ex, "PresentationPolicy") Then Throw
        End Try
    End Sub

    Private Sub BtnMapCashStockCode_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles BtnMapCashStockCode.Click
        Try
            Dim dlg As New FormZALRORENMapCashCPList
            dlg.ShowDialog()
        Catch ex As Exception
            If ExceptionPolicy.HandleException(ex, "PresentationPolicy") Then Throw
        End Try
    End Sub

#End Region

    ''' <summary>
    ''' Starts with no grid data and no mode or cycle selected. A far-future date stays in the date
    ''' box until a cycle selection replaces it.
    ''' </summary>
    Private Sub Init()

        Try


            GridTranInt.DataSource = Nothing

            CmbCycle.SelectedIndex = -1
            CmbIntExt.SelectedIndex = -1

            DtBizDate.DateTime = CDate("01-Jan-3000")

            GridTranExt.Visible = False

            ' Both grids are docked to fill, so toggling Visible is enough to swap them.
            GridTranExt.Dock = DockStyle.Fill
            GridTranInt.Dock = DockStyle.Fill


        Catch ex As Exception
            If ExceptionPolicy.HandleException(ex, "PresentationPolicy") Then Throw
        End Try

    End Sub

    ''' <summary>
    ''' Builds a new item table on every call, so ticks and counts from an earlier load are
    ''' discarded.
    ''' </summary>
    Private Sub LoadGridInt()
        Try
            Dim DTTrn As New DataTable
            GridTranInt.DataSource = Nothing

            ' The column spec is a pipe-separated list of names. iProcess carries extra settings
            ' in its entry and is the column BtnProcess_Click filters with iProcess=1.
            DTTrn = QuickDTColumn(DTTrn, "Type|iProcess,Integer,0|Item|Status|Total|Done|Pending|Failed|qProductType|WorkSheet")

            ' Rows are added only in internal mode; in any other mode the grid is bound to an
            ' empty table.
            If CmbIntExt.SelectedIndex = 0 Then
                ' Each row starts unticked with zero counts. The last column holds the product
                ' type code that identifies the upload.
                DTTrn.Rows.Add(New Object() {"Internal", 0, "Cash Upload", 0, 0, 0, 0, 0, "CSH", ""})
                DTTrn.Rows.Add(New Object() {"Internal", 0, "Equity Upload", 0, 0, 0, 0, 0, "EQT", ""})
                DTTrn.Rows.Add(New Object() {"Internal", 0, "Bond Upload", 0, 0, 0, 0, 0, "BND", ""})
                DTTrn.Rows.Add(New Object() {"Internal", 0, "Linked Note Upload", 0, 0, 0, 0, 0, "LNK"})
                DTTrn.Rows.Add(New Object() {"Internal", 0, "Forex Upload", 0, 0, 0, 0, 0, "FRX"})
                DTTrn.Rows.Add(New Object() {"Internal", 0, "Forward Upload", 0, 0, 0, 0, 0, "FWD"})
                DTTrn.Rows.Add(New Object() {"Internal", 0, "Unit Trust Upload", 0, 0, 0, 0, 0, "UTF"})
                DTTrn.Rows.Add(New Object() {"Internal", 0, "Common Transaction Upload", 0, 0, 0, 0, 0, "DORDAVIO"})
            End If

            ListExtUpload.Items.Clear()
            GridTranInt.DataSource = DTTrn

            ' Column widths are fitted after binding so they match the new rows.
            DirectCast(GridTranInt.FocusedView, DevExpress.XtraGrid.Views.Grid.GridView).BestFitColumns()


        Catch ex As Exception
            If ExceptionPolicy.HandleException(ex, "PresentationPolicy") Then Throw
        End Try
    End Sub

    ''' <summary>
    ''' Builds the external-manager grid. For each manager it finds the upload file, fills the
    ''' totals through LoadDataFromExcel, then queries how many matching trades already exist for
    ''' the business date.
    ''' </summary>
    Private Sub LoadGridExt()

        Try
            ' The selection column stays editable so managers can be ticked.
            GvColSelection.OptionsColumn.AllowEdit = True
            Dim DT As PelnoVik.RS_RadarReport.dsCALSAVOGeneral.aaDORDAVIOMngCalsavoDataTable
            Dim DSOutput As PelnoVik.RS_RadarReport.dsCALSAVOGeneral.aaDORDAVIOMngCalsavoDataTable
            ' Manager rows are requested with argument 1, which matches the external index of
            ' CmbIntExt.
            DSOutput = FendarenServices.CALSAVOGeneralService.GetaaDORDAVIOManagerCalsavoByIntExt(1)
            DT = DSOutput

            ' These columns exist only for display and are added to the returned table before any
            ' row is filled.
            Dim Col1 As New DataColumn("Select", GetType(System.Boolean))
            DT.Columns.Add(Col1)

            Dim Col2 As New DataColumn("FileExist", GetType(System.String))
            DT.Columns.Add(Col2)

            Dim Col3 As New DataColumn("BondTotal", GetType(System.Int32))
            DT.Columns.Add(Col3)

            Dim Col4 As New DataColumn("BondDone", GetType(System.Int32))
            DT.Columns.Add(Col4)

            Dim Col5 As New DataColumn("CashTotal", GetType(System.Int32))
            DT.Columns.Add(Col5)

            Dim Col6 As New DataColumn("CashDone", GetType(System.Int32))
            DT.Columns.Add(Col6)

            Dim Col7 As New DataColumn("EquityTotal", GetType(System.Int32))
            DT.Columns.Add(Col7)

            Dim Col8 As New DataColumn("EquityDone", GetType(System.Int32))
            DT.Columns.Add(Col8)

            ListExtUpload.Items.Clear()
            DTBnd.Rows.Clear()
            DTCsh.Rows.Clear()
            DTEqt.Rows.Clear()

            ' Only the date part is used, both for file names and for the trade date filter.
            Dim BizDate As Date = DtBizDate.DateTime.Date
            For iRow As Integer = 0 To DT.Rows.Count - 1

                DT(iRow)("Select") = False
                DT(iRow)("BondTotal") = 0
                DT(iRow)("BondDone") = 0
                DT(iRow)("CashTotal") = 0
                DT(iRow)("CashDone") = 0
                DT(iRow)("EquityTotal") = 0
                DT(iRow)("EquityDone") = 0

                Dim strPath As String
                ' When the company setting is on, the file name is the manager path plus "-" plus
                ' the date in dd-MMM-yyyy form, with a .xls extension. The month abbreviation
                ' follows the current culture.
                If CBool(FendarenServices.UtilityService.GetCompanySetting("ExtMgrUploadFileWithDate")) Then
                    strPath = DT(iRow).Path & "-" & BizDate.ToString("dd-MMM-yyyy") & ".xls"

                    If File.Exists(strPath) Then
                        DT(iRow).Item("FileExist") = "Yes"
                        LoadDataFromExcel(DT(iRow).qManagerCode, strPath, DT(iRow).Item("BondTotal"), DT(iRow).Item("CashTotal"), DT(iRow).Item("EquityTotal"), DT(iRow).Item("FileExist"), DT(iRow).StartRow)

                    Else
                        ' The .xlsx name is tried only when the .xls file is missing, so a .xls
                        ' file wins when both exist.
                        strPath = DT(iRow).Path & "-" & BizDate.ToString("dd-MMM-yyyy") & ".xlsx"

                        If File.Exists(strPath) Then
                            DT(iRow).Item("FileExist") = "Yes"
                            LoadDataFromExcel(DT(iRow).qManagerCode, strPath, DT(iRow).Item("BondTotal"), DT(iRow).Item("CashTotal"), DT(iRow).Item("EquityTotal"), DT(iRow).Item("FileExist"), DT(iRow).StartRow)
                        Else
                            DT(iRow).Item("FileExist") = "No"
                        End If

                    End If

                Else
                    ' Without the setting, the stored path is taken as the full file name.
                    strPath = DT(iRow).Path
                    If File.Exists(strPath) Then
                        DT(iRow).Item("FileExist") = "Yes"
                        LoadDataFromExcel(DT(iRow).qManagerCode, strPath, DT(iRow).Item("BondTotal"), DT(iRow).Item("CashTotal"), DT(iRow).Item("EquityTotal"), DT(iRow).Item("FileExist"), DT(iRow).StartRow)

                    Else
                        DT(iRow).Item("FileExist") = "No"
                    End If
                End If


                ' Totals start at zero and stay zero unless LoadDataFromExcel changed them. So the
                ' done-count lookup runs only for products that have rows in the file.
                If DT(iRow).Item("BondTotal") > 0 Then
                    Dim DTCount As New PelnoVik.RS_UtilityService.dsCALSAVOGeneral.GeneralLookUpDataTable
                    DTCount = QuickDTColumn(DTCount, "countNum")

                    ' Counts trades dated on the business date in active funds of this manager
                    ' with codes BP or BS. The date is written as invariant yyyyMMdd, and single
                    ' quotes in the manager code are doubled so the literal stays intact.
                    DTCount = FendarenServices.UtilityService.GetLookUpData("count(*) as countNum", "aaDORDAVIOMngCalsavo as M inner join aaDORDAVIOFundCalsavo as F on M.qManagerCode = F.qManagerCode and F.Inactive = 0 inner join LorvoVexPositionTrn as T on F.qFundCode = T.qFundCode and T.TradeDate = '" & DtBizDate.DateTime.Date.ToString("yyyyMMdd", System.Globalization.CultureInfo.InvariantCulture) & "' and T.qTrnCode in ('BP','BS')", Nothing, " M.qManagerCode = '" & Replace(DT(iRow).qManagerCode, "'", "''") & "'", Nothing, Nothing)

                    ' A count(*) query without grouping returns exactly one row, so row 0 always
                    ' exists.
                    DT(iRow).Item("BondDone") = DTCount(0)("countNum")
                End If

                If DT(iRow).Item("CashTotal") > 0 Then
                    Dim DTCount As New PelnoVik.RS_UtilityService.dsCALSAVOGeneral.GeneralLookUpDataTable
                    DTCount = QuickDTColumn(DTCount, "countNum")

                    ' Cash done counts use the RP transaction code.
                    DTCount = FendarenServices.UtilityService.GetLookUpData("count(*) as countNum", "aaDORDAVIOMngCalsavo as M inner join aaDORDAVIOFundCalsavo as F on M.qManagerCode = F.qManagerCode and F.Inactive = 0 inner join LorvoVexPositionTrn as T on F.qFundCode = T.qFundCode and T.TradeDate = '" & DtBizDate.DateTime.Date.ToString("yyyyMMdd", System.Globalization.CultureInfo.InvariantCulture) & "' and T.qTrnCode in ('RP')", Nothing, " M.qManagerCode = '" & Replace(DT(iRow).qManagerCode, "'", "''") & "'", Nothing, Nothing)

                    DT(iRow).Item("CashDone") = DTCount(0)("countNum")
                End If

                If DT(iRow).Item("EquityTotal") > 0 Then
                    Dim DTCount As New PelnoVik.RS_UtilityService.dsCALSAVOGeneral.GeneralLookUpDataTable
                    DTCount = QuickDTColumn(DTCount, "countNum")

                    ' Equity done counts use the SP and SS transaction codes.
                    DTCount = FendarenServices.UtilityService.GetLookUpData("count(*) as countNum", "aaDORDAVIOMngCalsavo as M inner join aaDORDAVIOFundCalsavo as F on M.qManagerCode = F.qManagerCode and F.Inactive = 0 inner join LorvoVexPositionTrn as T on F.qFundCode = T.qFundCode and T.TradeDate = '" & DtBizDate.DateTime.Date.ToString("yyyyMMdd", System.Globalization.CultureInfo.InvariantCulture) & "' and T.qTrnCode in ('SP','SS')", Nothing, " M.qManagerCode = '" & Replace(DT(iRow).qManagerCode, "'", "''") & "'", Nothing, Nothing)

                    DT(iRow).Item("EquityDone") = DTCount(0)("countNum")
                End If


            Next

            ' The data source is cleared first, so the grid releases the previous table before
            ' binding the new one.
            GridTranExt.DataSource = Nothing
            GridTranExt.DataSource = DT

            DirectCast(GvTranExt, DevExpress.XtraGrid.Views.Grid.GridView).BestFitColumns()

        Catch ex As Exception
            If ExceptionPolicy.HandleException(ex, "PresentationPolicy") Then Throw
        End Try

    End Sub
End Class
