' A DevExpress user control that shows a fund's holdings. The constructor sets localized captions
' and connects two lookup combos, which fill their lists through QuickCMBLoad only when their
' close button is pressed or text is typed. The Load handler then adapts the layout to the product
' type stored by Set_ProductType. Clicking a row in the asset class, KLSE sector or international
' sector grid replaces the filter on the holdings grid GridViewStock. The four data table fields
' are only checked for row counts here, to decide whether a click is ignored.
Imports DevExpress.XtraEditors.Controls
Imports DevExpress.XtraGrid.Views.Base
Imports DevExpress.XtraGrid.Views.Grid
Imports Microsoft.Practices.EnterpriseLibrary.ExceptionHandling
Imports PelnoVik
Imports PelnoVik.RS_MelbeVel.DsProEqtFo
Imports PelnoVik.RS_WelneRio.DsProBndBo
Imports PelnoVik.RS_SysaVel.DsProCshFo
Imports PelnoVik.RS_RadarDerivative.DsProDevFo

Partial Public Class UcRPFundView
    Inherits DevExpress.XtraEditors.XtraUserControl

    Friend WithEvents PnTop As DevExpress.XtraEditors.PanelControl
    Friend WithEvents GrpFundGroup As DevExpress.XtraEditors.GroupControl
    Friend WithEvents GvColStockCurrency As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents NavBarRight As DevExpress.XtraNavBar.NavBarControl
    Friend WithEvents NavBarGroupMain As DevExpress.XtraNavBar.NavBarGroup
    Friend WithEvents NavBarGroupContainerMain As DevExpress.XtraNavBar.NavBarGroupControlContainer
    Friend WithEvents GvColStockCode As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents BtnExcel As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents ChartPrice As DevExpress.XtraCharts.ChartControl
    Friend WithEvents LblFundGrpValue As DevExpress.XtraEditors.LabelControl
    Friend WithEvents LblFundGrp As DevExpress.XtraEditors.LabelControl

    Private m_ProductType As String
    Private CellValueAsset As String
    ''' <summary>
    ''' This is evaluated once, when the control instance is created, so it holds the business date
    ''' of that moment and not of any later refresh.
    ''' </summary>
    Private dtBoBizDate As Date = FendarenServices.UtilityService.GetBoBizDate(0, -1)
    ''' <summary>
    ''' The four tables start empty. The grid click handlers read their Rows.Count, so clicks have
    ''' no effect until rows have been loaded into these instances.
    ''' </summary>
    Private DTMstFundView As New pLorvoVexPositionMstHstSelectByFundViewDataTable
    Private DTBndMstFundView As New sp_GetBndMstFundViewDataTable
    Private DTDevMstFundView As New sp_GetDevMstFundViewDataTable
    Private DTCshMstFundView As New GetCshMstFundViewDataTable
    Private firstTime As Boolean = True

    Private Sub ApplyUIText()
        '------Labels-------
        LblFundGrpCode.Text = MYLanguage.Lbl_FundGroupCode
        LblFundGrp.Text = MYLanguage.Lbl_FundGrp
        LblIndexBenchmark.Text = MYLanguage.Lbl_IndexBenchmark
        LblPortFolioValueLabel.Text = MYLanguage.Lbl_PortFolioValue
        '-----Grid-----
        GvColStockName.Caption = MYLanguage.Col_StockName
        GvColStockCode.Caption = MYLanguage.Col_StockCode
        GvColFreezeUnits.Caption = MYLanguage.Col_FreezeUnits
        GvColProductType.Caption = MYLanguage.Col_ProductType
        GvColDerivativeType.Caption = MYLanguage.Str_DerivativeType
        GvColUnits.Caption = MYLanguage.Col_Unit
        GvColMV.Caption = MYLanguage.Col_MarketValueFC
        GvColAvgCost.Caption = MYLanguage.Col_AvgCost
        GvColAvgCostSC.Caption = MYLanguage.Col_AvgCostSC
        GvColSector.Caption = MYLanguage.Col_Sector
        GvColPrice.Caption = MYLanguage.Col_MarketPrice
        GvColRefPrice.Caption = MYLanguage.Col_RefPrice
        GvColMVPercent.Caption = MYLanguage.Col_PercOfNAV
        GvColUnGnL.Caption = MYLanguage.Col_UnGnL
        GvColUnGnLPercent.Caption = MYLanguage.Col_UnGnLPerc
        '------KLSE-----
        GvColKLSESectorName.Caption = MYLanguage.Col_KLSESector
        '-------Int-----
        GvColIntSectorName.Caption = MYLanguage.Col_IntSector
        '---------Bottom Right

        GvColKLSEHolding.Caption = MYLanguage.Col_MarketValueFC
        GvColIntHolding.Caption = MYLanguage.Col_MarketValueFC

        GvColKLSEFundPercent.Caption = MYLanguage.Col_PercOfNAV
        GvColIntFundPercent.Caption = MYLanguage.Col_PercOfNAV
        '-----AssetClass----
        GvColACAssetClass.Caption = MYLanguage.Col_AssetClass
        GvColACAssetHolding.Caption = MYLanguage.Col_MarketValueFC
        GvColACFundPercent.Caption = MYLanguage.Col_PercOfNAV

        GvColWeight.Caption = MYLanguage.Col_Weight
        GvColIntWeight.Caption = MYLanguage.Col_Weight
        GvColKLSEWeight.Caption = MYLanguage.Col_Weight
        GvColACqAssetClass.Caption = "#"
        GvColPurchaseDate.Caption = MYLanguage.Col_PurchaseDate
        GvColMaturityDate.Caption = MYLanguage.Col_MaturityDate
        GvColqMasterID.Caption = MYLanguage.Col_MasterID
        ' The heading depends on the CoIslamicFlag company setting. The result is compared with
        ' True, so the setting must be convertible to Boolean.
        If FendarenServices.UtilityService.GetCompanySetting("CoIslamicFlag") = True Then
            GvColAccruedInterest.Caption = MYLanguage.Col_AccruedProfit
        Else
            GvColAccruedInterest.Caption = MYLanguage.Col_AccruedInterest
        End If

        GvColValueYTM.Caption = MYLanguage.Col_ValueYTM & " (%)"
        GvColPurchaseYTM.Caption = MYLanguage.Col_PurchaseYTM
        GvColCost.Caption = MYLanguage.Col_CostFC
        GvColCostSC.Caption = MYLanguage.Col_CostSC
        GvColStockCurrency.Caption = MYLanguage.Col_CCY
        GvColqAssetClass.Caption = MYLanguage.Col_AssetClass
        '--------------Group ----------
        GrpFundGroup.Text = MYLanguage.Hdr_FundGroupInformation
        GrpChart.Text = MYLanguage.Hdr_MarketValueHistory
        BtnExcel.Text = MYLanguage.Btn_ExportToExcel
        GrpAssetClass.Text = MYLanguage.Hdr_MarketValueFCByAssetClass
        GrpHoldings.Text = MYLanguage.Hdr_ListOfHoldings
        '---tooltip
        CmbFundGrpCode.SuperTip = GetSuperTips(MYLanguage.Stt_FundCode, MYLanguage.Stc_FundCode)
        BtnExcel.SuperTip = GetSuperTips(MYLanguage.Stt_Export, MYLanguage.Stc_ExportToExcel)

    End Sub
    ''' <summary>
    ''' InitializeComponent must run first so the controls exist before ApplyUIText writes their
    ''' captions. Both combos share the same three handlers, which tell the combos apart by the
    ''' sender's Name.
    ''' </summary>
    Public Sub New()
        InitializeComponent()
        ApplyUIText()
        AddHandler CmbFundGrpCode.ButtonPressed, AddressOf CmbControl_ButtonPressed
        AddHandler CmbFundGrpCode.ProcessNewValue, AddressOf CmbControl_ProcessNewValue
        AddHandler CmbFundGrpCode.Spin, AddressOf CmbControl_Spin
        AddHandler CmbIndexBenchmark.ButtonPressed, AddressOf CmbControl_ButtonPressed
        AddHandler CmbIndexBenchmark.ProcessNewValue, AddressOf CmbControl_ProcessNewValue
        AddHandler CmbIndexBenchmark.Spin, AddressOf CmbControl_Spin
    End Sub

    ''' <summary>
    ''' Call this before the Load event, because Load reads m_ProductType once. Changing it
    ''' afterwards does not update the label or the column visibility.
    ''' </summary>
    Public Sub Set_ProductType(ByVal v_sProductType As String)
        m_ProductType = v_sProductType
    End Sub

    Private Sub LoadCMB(v_ObjCmb As DevExpress.XtraEditors.LookUpEdit, Optional v_sKey As String = Nothing)
        Try
            ' Dispatch uses the upper-cased designer Name, for example CmbFundGrpCode becomes
            ' CMBFUNDGRPCODE. A renamed combo matches no Case and is left unloaded without any
            ' error.
            Select Case UCase(v_ObjCmb.Name)
                Case "CMBFUNDGRPCODE"
                    QuickCMBLoad("FUNDGRPSDF", v_ObjCmb, v_sKey, Nothing, Nothing, Nothing, Nothing, 0, 0)
                Case "CMBINDEXBENCHMARK"
                    QuickCMBLoad("INDEXSDF", v_ObjCmb, v_sKey, Nothing, Nothing, Nothing, Nothing, 0, 0)
            End Select
        Catch ex As Exception
            ' HandleException returns True when the configured policy asks for a rethrow. A bare
            ' Throw keeps the original stack trace.
            If ExceptionPolicy.HandleException(ex, "PresentationPolicy") Then Throw
        End Try
    End Sub

    Private Sub CmbControl_ButtonPressed(sender As Object, e As ButtonPressedEventArgs)
        Try
            ' Only the Close-kind button reloads the list and opens the popup. Other buttons on
            ' the combo do nothing here.
            If e.Button.Kind = ButtonPredefines.Close Then
                LoadCMB(sender)
                ' The sender is typed as Object, so this call and the Text accesses below are
                ' resolved at run time.
                sender.ShowPopup()
            End If
        Catch ex As Exception
            If ExceptionPolicy.HandleException(ex, "PresentationPolicy") Then Throw
        End Try
    End Sub
    Private Sub CmbControl_ProcessNewValue(sender As Object, e As ProcessNewValueEventArgs)
        Try
            ' Under late binding an empty Text compares equal to Nothing, so clearing the box does
            ' not reload. Otherwise the typed text is passed as the key for QuickCMBLoad.
            If sender.Text <> Nothing Then
                LoadCMB(sender, sender.text)
                sender.ShowPopup()
            End If
        Catch ex As Exception
            If ExceptionPolicy.HandleException(ex, "PresentationPolicy") Then Throw
        End Try
    End Sub
    Private Sub CmbControl_Spin(sender As Object, e As SpinEventArgs)
        ' Marking Spin as handled stops the mouse wheel and arrow keys from stepping through the
        ' list values.
        e.Handled = True
    End Sub

    Private Sub UcRPFundView_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        Try
            ChartPrice.DataSource = Nothing
            ' The caption is built from the product type, so "EQT" gives "Market Value : EQT".
            ' This text is not taken from MYLanguage.
            LblTotalMVLabel.Text = "Market Value : " & m_ProductType
            If m_ProductType = "EQT" Then
                LblIndexBenchmark.Visible = True
                CmbIndexBenchmark.Visible = True

                ' For EQT the benchmark controls are shown and preset to "FBMSHA". For any other
                ' type only the three weight columns are hidden, and the benchmark controls keep
                ' their designer visibility.
                CmbIndexBenchmark.SetMyValue("FBMSHA")
            Else
                GvColWeight.Visible = False
                GvColKLSEWeight.Visible = False
                GvColIntWeight.Visible = False
            End If
        Catch ex As Exception
            If ExceptionPolicy.HandleException(ex, "PresentationPolicy") Then Throw
        End Try
    End Sub

    Private Sub GcAssetClass_Click(sender As Object, e As EventArgs) Handles GridAssetClass.Click
        Try
            ' GetDataRow returns Nothing when the focused handle has no data row, for example with
            ' no focus or a group row. That case is caught by the check below.
            Dim SelectedRow As DataRow = GridViewAssetClass.GetDataRow(GridViewAssetClass.FocusedRowHandle)
            ' The click is ignored when the stock, bond and derivative tables are all empty;
            ' cash rows are not checked here.
            If DTMstFundView.Rows.Count = 0 And DTBndMstFundView.Rows.Count = 0 And DTDevMstFundView.Rows.Count = 0 Then Exit Sub
            If SelectedRow Is Nothing Then Exit Sub

            ' The class is read by column position 1, not by name. Reordering the asset class data
            ' source would change which value becomes the filter.
            CellValueAsset = (CType(SelectedRow, DataRow)).Item(1).ToString

            ' This replaces any earlier filter, including one set by a sector click, so only the
            ' last clicked grid applies. A row holding BND gives [qAssetClass] ='BND'.
            CType(GridViewStock, ColumnView).ActiveFilterString = "[qAssetClass] ='" & CellValueAsset & "'"

            ' For the three bond-like classes, rows are sorted by qMasterID and then PurchaseDate.
            ' The column set first becomes the primary sort. Other classes leave the existing sort
            ' as it is, so this order persists after switching.
            If CellValueAsset = "BND" Or CellValueAsset = "LRA" Or CellValueAsset = "O-BND" Then
                ' The sort changes are wrapped in Begin/EndDataUpdate so the view recalculates
                ' once. The Finally block makes sure updating resumes even if a column lookup
                ' throws.
                CType(GridViewStock, ColumnView).BeginDataUpdate()
                Try
                    GridViewStock.ClearSorting()
                    CType(GridViewStock, ColumnView).Columns("qMasterID").SortOrder = DevExpress.Data.ColumnSortOrder.Ascending
                    CType(GridViewStock, ColumnView).Columns("PurchaseDate").SortOrder = DevExpress.Data.ColumnSortOrder.Ascending
                Finally
                    CType(GridViewStock, ColumnView).EndDataUpdate()
                End Try
            End If
            CType(GridViewStock, ColumnView).RefreshData()
            GridViewStock.BestFitColumns()

            ' The asset class grid's focused view is cast to GridView so its columns can be
            ' refitted after the click.
            CType(GridAssetClass.FocusedView, GridView).BestFitColumns()

        Catch ex As Exception
            If ExceptionPolicy.HandleException(ex, "PresentationPolicy") Then Throw
        End Try
    End Sub

    Private Sub GcSector_Click(sender As Object, e As EventArgs) Handles GridKLSESector.Click
        Try
            Dim SelectedRow As DataRow = GridViewKLSESector.GetDataRow(GridViewKLSESector.FocusedRowHandle)
            ' Unlike the asset class handler, only the first two tables are tested, so derivative
            ' rows alone do not enable this filter.
            If DTMstFundView.Rows.Count = 0 And DTBndMstFundView.Rows.Count = 0 Then Exit Sub
            If SelectedRow Is Nothing Then Exit Sub

            Dim CellValueSector As String = (CType(SelectedRow, DataRow)).Item(0).ToString

            ' The sector is taken from column 0 and appended without quotes, so the filter parser
            ' reads it as a number or a name. A value of 12 gives [qKLSESector] = 12.
            CType(GridViewStock, ColumnView).ActiveFilterString = "[qKLSESector] = " & CellValueSector
            CType(GridViewStock, ColumnView).RefreshData()


        Catch ex As Exception
            If ExceptionPolicy.HandleException(ex, "PresentationPolicy") Then Throw
        End Try
    End Sub

    Private Sub GridIntSector_Click(sender As Object, e As EventArgs) Handles GridIntSector.Click
        Try
            Dim SelectedRow As DataRow = GridViewIntSector.GetDataRow(GridViewIntSector.FocusedRowHandle)
            If DTMstFundView.Rows.Count = 0 And DTBndMstFundView.Rows.Count = 0 Then Exit Sub
            If SelectedRow Is Nothing Then Exit Sub

            Dim CellValueSector As String = (CType(SelectedRow, DataRow)).Item(0).ToString

            ' This follows the same pattern as the KLSE sector click but targets the qIntSector
            ' column. Unlike the asset class click, it does not refit columns.
            CType(GridViewStock, ColumnView).ActiveFilterString = "[qIntSector] = " & CellValueSector
            CType(GridViewStock, ColumnView).RefreshData()


        Catch ex As Exception
            If ExceptionPolicy.HandleException(ex, "PresentationPolicy") Then Throw
        End Try
    End Sub
End Class
