' Lets a user look up a pool ID, see the funds already assigned to its pools, add more
' fund-to-pool rows in a grid and send the whole grid to the asset class pricing service. The pool
' ID combo loads its list on demand through LoadCMB. A search fills DTPool through
' GetFundPoolAssigned and binds it to the grid, while a pool ID that is not found can be started
' as a new one with an empty table from NewDataTable. AddFundToPool appends rows from the entry
' fields and proposes the next pool name from the grid's row count, and btnSave_Click hands the
' bound table to the service. Initialize clears the entry fields and grid but leaves the pool ID
' combo text to its callers.
Imports PelnoVik

Public Class FormACFundPoolAssigned
    ''' <summary>
    ''' Row count last read from the search result or the grid, used only to build the next
    ''' suggested pool name.
    ''' </summary>
    Dim iCnt As Integer
    ''' <summary>
    ''' Pool ID fixed when a search runs; GetFundPoolAssigned queries with it and titles the info
    ''' group with it, and Initialize empties it.
    ''' </summary>
    Dim sPoolID As String

    ''' <summary>
    ''' Sets captions, column headers, group titles and tooltips from MYLanguage; the constructor
    ''' runs it once, after InitializeComponent has created the controls.
    ''' </summary>
    Private Sub ApplyUIText()
        lblPoolID.Text = MYLanguage.Lbl_PoolID
        lblPoolIDName.Text = MYLanguage.Lbl_PoolIDName
        lblPoolName.Text = MYLanguage.Lbl_PoolName
        lblFundCode.Text = MYLanguage.Lbl_FundCode
        lblDescription.Text = MYLanguage.Lbl_Description

        gccPools.Caption = MYLanguage.Col_PoolName
        gccFundCode.Caption = MYLanguage.Col_FundCode
        gccPoolDesc.Caption = MYLanguage.Col_Description

        btnSearch.Text = MYLanguage.Btn_Search
        btnClear.Text = MYLanguage.Btn_Clear
        btnAdd.Text = MYLanguage.Btn_AddToGrid
        btnSave.Text = MYLanguage.Btn_Save

        gcPoolID.Text = MYLanguage.Str_PoolID
        gcAddNewPool.Text = MYLanguage.Hdr_AddNewPool
        gcPoolInfo.Text = MYLanguage.Hdr_PoolInfo
        Me.Text = MYLanguage.Hdr_AssignFundToPool

        'Tooltips
        cmbPoolID.SuperTip = GetSuperTips(MYLanguage.Str_PoolID, MYLanguage.Str_SelectPoolID)
        txtPoolIDName.SuperTip = GetSuperTips(MYLanguage.Str_PoolIDName, MYLanguage.Stc_PoolIDName)
        cmbFundCode.SuperTip = GetSuperTips(MYLanguage.Stt_FundCode, MYLanguage.Stc_AssignFundToPool)
        txtPoolDesc.SuperTip = GetSuperTips(MYLanguage.Stt_PoolDesc, MYLanguage.Stc_PoolDesc)
        btnSave.SuperTip = GetSuperTips(MYLanguage.Stt_Save, MYLanguage.Stc_Save)
        btnSearch.SuperTip = GetSuperTips(MYLanguage.Stt_Search, MYLanguage.Stc_SearchPoolID)
        btnAdd.SuperTip = GetSuperTips(MYLanguage.Btn_AddToGrid, MYLanguage.Stc_AssignNewPool)
        btnClear.SuperTip = GetSuperTips(MYLanguage.Stt_Clear, MYLanguage.Stc_Reset)
    End Sub

    ''' <summary>
    ''' Order matters: the controls are created, then labelled, then both combos get the shared
    ''' handlers, and Initialize leaves the form empty with the search enabled.
    ''' </summary>
    Sub New()
        MyBase.New()

        Me.InitializeComponent()
        ApplyUIText()

        AddHandler cmbFundCode.ButtonPressed, AddressOf comboControl_ButtonPressed
        AddHandler cmbFundCode.ProcessNewValue, AddressOf comboControl_ProcessNewValue
        AddHandler cmbPoolID.ButtonPressed, AddressOf comboControl_ButtonPressed
        AddHandler cmbPoolID.ProcessNewValue, AddressOf comboControl_ProcessNewValue

        Initialize()

    End Sub
#Region "Controls Processing here"
    ''' <summary>
    ''' Only the drop-down (Combo kind) button fills the list, with no key, before opening the
    ''' popup; other editor buttons are ignored.
    ''' </summary>
    Private Sub comboControl_ButtonPressed(ByVal sender As Object, ByVal e As DevExpress.XtraEditors.Controls.ButtonPressedEventArgs)
        Try
            If e.Button.Kind = DevExpress.XtraEditors.Controls.ButtonPredefines.Combo Then
                LoadCMB(sender)
                sender.ShowPopup()
            End If
        Catch ex As Exception
            ' HandleException returns True when the policy asks for a rethrow; otherwise the error
            ' counts as handled and the handler returns quietly. Every handler in the form follows
            ' this pattern.
            If Microsoft.Practices.EnterpriseLibrary.ExceptionHandling.ExceptionPolicy.HandleException(ex, "PresentationPolicy") Then
                Throw
            End If
        End Try
    End Sub
    ''' <summary>
    ''' Raised when typed text is not among the loaded items; the text becomes the key for LoadCMB
    ''' and the popup reopens. Empty text does nothing.
    ''' </summary>
    Private Sub comboControl_ProcessNewValue(ByVal sender As Object, ByVal e As DevExpress.XtraEditors.Controls.ProcessNewValueEventArgs)
        Try
            If sender.Text <> Nothing Then
                LoadCMB(sender, sender.text)
                sender.ShowPopup()
            End If
        Catch ex As Exception
            If Microsoft.Practices.EnterpriseLibrary.ExceptionHandling.ExceptionPolicy.HandleException(ex, "PresentationPolicy") Then
                Throw
            End If
        End Try
    End Sub
    ''' <summary>
    ''' Picks the loader by the control's upper-cased name, so a combo whose name matches neither
    ''' case is left untouched.
    ''' </summary>
    Private Sub LoadCMB(ByVal v_ObjCmb As Object, Optional ByVal v_sKey As String = Nothing)
        Try
            Select Case UCase(v_ObjCmb.Name)
                Case "CMBFUNDCODE"
                    ' Fund codes come from QuickCMBLoad against FUNDSDF with the filter UTFlag =
                    ' 1, and the typed key is passed through when there is one.
                    QuickCMBLoad("FUNDSDF", v_ObjCmb, v_sKey, "UTFlag = 1", Nothing, Nothing, Nothing, 0, 0)
                Case "CMBPOOLID"
                    Dim dtAllPoolID As New DataTable
                    Dim dtAddNewPoolID As New DataTable

                    ' No key sends %% to the service; a key is wrapped in % on each side, so
                    ' typing 12 sends %12%.
                    If v_sKey = Nothing Then
                        dtAllPoolID = FendarenServices.AssetClassPricingService.GetPoolID("%%")
                    Else
                        dtAllPoolID = FendarenServices.AssetClassPricingService.GetPoolID("%" & v_sKey & "%")
                    End If

                    If dtAllPoolID.Rows.Count > 0 Then
                        ' Two display columns, pool ID 100 wide and pool ID name 250 wide; the
                        ' field, caption and width lists are pipe-separated and must line up.
                        SetCMB(v_ObjCmb, dtAllPoolID, _
                                        "qPoolID|PoolIDName", _
                                        MYLanguage.Str_PoolID & "|" & MYLanguage.Str_PoolIDName, _
                                        "100|250", 0, 0)
                    Else
                        ' An empty result offers to start a new pool ID from the typed text: Yes
                        ' builds a one-row list for the combo, No clears the form and the combo.
                        If MsgBox(MYLanguage.Str_PoolIDNotFound, MsgBoxStyle.YesNo Or MsgBoxStyle.Information, MYLanguage.Str_CreateNewPoolID) = MsgBoxResult.Yes Then
                            ' Initialize clears the fields and grid but not the combo text, which
                            ' the new row below still reads as the pool ID.
                            Initialize()
                            btnSearch.Enabled = False
                            ' The first pool of a new pool ID is named CashPool, matching the
                            ' zero-row case of the name counter.
                            txtPoolName.Text = "CashPool"

                            dtAddNewPoolID = New DataTable
                            Dim ColPoolID As New System.Data.DataColumn("qPoolID", GetType(System.String))
                            dtAddNewPoolID.Columns.Add(ColPoolID)
                            Dim ColPoolIDName As New System.Data.DataColumn("PoolIDName", GetType(System.String))
                            dtAddNewPoolID.Columns.Add(ColPoolIDName)

                            Dim newPoolID As DataRow = dtAddNewPoolID.NewRow()

                            newPoolID("qPoolID") = cmbPoolID.Text
                            newPoolID("PoolIDName") = "New Pool ID"
                            dtAddNewPoolID.Rows.Add(newPoolID)

                            SetCMB(v_ObjCmb, dtAddNewPoolID, _
                                            "qPoolID|PoolIDName", _
                                            MYLanguage.Str_PoolID & "|" & MYLanguage.Str_PoolIDName, _
                                            "100|250", 0, 0)

                            ' The grid gets an empty five-column table, so AddFundToPool has a
                            ' bound source to append to and btnSave_Click finds this table.
                            DTPool = NewDataTable()
                            gcPoolAssigned.DataSource = DTPool
                        Else
                            Initialize()
                            cmbPoolID.Text = ""
                        End If
                    End If
            End Select
        Catch ex As Exception
            If Microsoft.Practices.EnterpriseLibrary.ExceptionHandling.ExceptionPolicy.HandleException(ex, "PresentationPolicy") Then
                Throw
            End If
        End Try
    End Sub

#End Region
#Region "Buttons Processing here"
    Private Sub btnAdd_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnAdd.Click
        Try
            AddFundToPool()
        Catch ex As Exception
            If Microsoft.Practices.EnterpriseLibrary.ExceptionHandling.ExceptionPolicy.HandleException(ex, "PresentationPolicy") Then
                Throw
            End If
        End Try
    End Sub

    ''' <summary>
    ''' The combo text is copied into sPoolID before the lookup, which reads only the field.
    ''' </summary>
    Private Sub btnSearch_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnSearch.Click
        sPoolID = cmbPoolID.Text
        GetFundPoolAssigned()
    End Sub
    ''' <summary>
    ''' Initialize leaves cmbPoolID alone, so the reset clears it here.
    ''' </summary>
    Private Sub btnClear_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnClear.Click
        Initialize()
        cmbPoolID.Text = ""
    End Sub
    Private Sub btnSave_Click(ByVal sender As Object, ByVal e As EventArgs) Handles btnSave.Click
        Try
            Dim ServReturnMsg As String = ""

            ' AcceptChanges marks every row Unchanged, so the service gets the whole table with no
            ' Added or Modified row states to tell new rows from loaded ones. A grid left unbound by a
            ' reset holds no rows.
            DTPool = If(gcPoolAssigned.DataSource, NewDataTable())
            DTPool.AcceptChanges()

            If DTPool.Rows.Count > 0 Then
                If FendarenServices.AssetClassPricingService.AssignFundToPool(DTPool, ServReturnMsg) Then
                    MessageBox.Show(ServReturnMsg, MYLanguage.Hdr_AssignFundToPool, MessageBoxButtons.OK, MessageBoxIcon.Information)
                Else
                    ' A refused save keeps the form and its rows, so they can be saved again.
                    MessageBox.Show(ServReturnMsg, MYLanguage.Str_Error, MessageBoxButtons.OK, MessageBoxIcon.Error)
                    Exit Sub
                End If
            Else
                MessageBox.Show(MYLanguage.Str_NoDataToSave, MYLanguage.Hdr_AssignFundToPool, MessageBoxButtons.OK, MessageBoxIcon.Information)
            End If

            ' The form resets after a successful save or when there was nothing to save.
            Initialize()
            cmbPoolID.Text = ""
        Catch ex As Exception
            If Microsoft.Practices.EnterpriseLibrary.ExceptionHandling.ExceptionPolicy.HandleException(ex, "PresentationPolicy") Then
                Throw
            End If
        End Try
    End Sub
#End Region
#Region "Subs here"
    Dim DTPool As New DataTable
    ''' <summary>
    ''' Resets the entry fields, unbinds the grid and re-enables the search and pool ID name field;
    ''' the pool name stays disabled because the code fills it.
    ''' </summary>
    Public Sub Initialize()
        Try
            txtPoolIDName.Text = ""
            gcPoolAssigned.DataSource = Nothing
            txtPoolDesc.Text = ""

            txtPoolName.Enabled = False
            txtPoolIDName.Enabled = True
            btnSearch.Enabled = True
            sPoolID = ""
            txtPoolName.Text = ""
            cmbFundCode.Text = ""

        Catch ex As Exception
            If Microsoft.Practices.EnterpriseLibrary.ExceptionHandling.ExceptionPolicy.HandleException(ex, "PresentationPolicy") Then
                Throw
            End If
        End Try
    End Sub
    Private Sub GetFundPoolAssigned()
        Try
            DTPool = New DataTable

            DTPool = FendarenServices.AssetClassPricingService.GetPoolIDPools(sPoolID, "%%")

            If DTPool.Rows.Count > 0 Then
                ' The pool ID name comes from the first row and is locked, so rows added later
                ' reuse it.
                txtPoolIDName.Text = DTPool(0).Item("PoolIDName")

                txtPoolIDName.Enabled = False

                ' ToTable throws if the service result lacks one of the columns. It keeps the five
                ' columns that NewDataTable also builds, so an added row needs no fee or key-in value.
                DTPool = DTPool.DefaultView.ToTable(False, "qPoolID", "PoolIDName", "Pools", "qFundCode", "Description")

                gcPoolAssigned.DataSource = DTPool

                iCnt = DTPool.Rows.Count

                ' The next pool name follows the count: three loaded rows give Pool4.
                Select Case iCnt
                    Case 0
                        txtPoolName.Text = "CashPool"
                    Case Else
                        txtPoolName.Text = "Pool" & (iCnt + 1)
                End Select
            Else
                MessageBox.Show(MYLanguage.Str_RecordNotFound & "!", MYLanguage.Str_NoRecord, MessageBoxButtons.OK, MessageBoxIcon.Information)
            End If
            ' The header is set whether or not rows were found.
            gcPoolInfo.Text = sPoolID & " " & MYLanguage.Hdr_PoolInfo
        Catch ex As Exception
            If Microsoft.Practices.EnterpriseLibrary.ExceptionHandling.ExceptionPolicy.HandleException(ex, "PresentationPolicy") Then
                Throw
            End If
        End Try
    End Sub

    ''' <summary>
    ''' Runs only when the DvpFundAssigned validation passes; the new row takes its values from the
    ''' entry fields and is committed with UpdateCurrentRow before the row count is read.
    ''' </summary>
    Private Sub AddFundToPool()
        Try
            If DvpFundAssigned.Validate = True Then
                gvPoolAssigned.AddNewRow()
                With gvPoolAssigned
                    .SetFocusedRowCellValue(gccPoolID, cmbPoolID.Text)
                    .SetFocusedRowCellValue(gccPoolIDName, txtPoolIDName.Text)
                    .SetFocusedRowCellValue(gccPools, txtPoolName.Text)
                    .SetFocusedRowCellValue(gccFundCode, cmbFundCode.Text)
                    .SetFocusedRowCellValue(gccPoolDesc, txtPoolDesc.Text)
                    gvPoolAssigned.UpdateCurrentRow()
                    gcPoolAssigned.Update()

                    ' RowCount now includes the row just added: after the first row, named
                    ' CashPool, the count is 1 and the next name is Pool2.
                    iCnt = gvPoolAssigned.RowCount

                    Select Case iCnt
                        Case 0
                            txtPoolName.Text = "CashPool"
                        Case Else
                            txtPoolName.Text = "Pool" & (iCnt + 1)
                    End Select
                    ' Only fund code and description are cleared, so the next row keeps the same
                    ' pool ID and pool ID name.
                    cmbFundCode.Text = ""
                    txtPoolDesc.Text = ""
                End With
            Else
                MessageBox.Show(MYLanguage.Str_ValidateFail, MYLanguage.Str_Error, MessageBoxButtons.OK, MessageBoxIcon.Error)
            End If
        Catch ex As Exception
            If Microsoft.Practices.EnterpriseLibrary.ExceptionHandling.ExceptionPolicy.HandleException(ex, "PresentationPolicy") Then
                Throw
            End If
        End Try
    End Sub
    ''' <summary>
    ''' Builds the empty table of five string columns matching the projection in
    ''' GetFundPoolAssigned, so rows added for a new pool ID and for loaded pools have the same
    ''' shape.
    ''' </summary>
    Private Function NewDataTable() As DataTable
        Try

            NewDataTable = New DataTable
            NewDataTable.TableName = "FundPoolAssign"

            Dim Col1 As New System.Data.DataColumn("qPoolID", GetType(System.String))
            NewDataTable.Columns.Add(Col1)

            Dim Col2 As New System.Data.DataColumn("PoolIDName", GetType(System.String))
            NewDataTable.Columns.Add(Col2)

            Dim Col3 As New System.Data.DataColumn("Pools", GetType(System.String))
            NewDataTable.Columns.Add(Col3)

            Dim Col4 As New System.Data.DataColumn("qFundCode", GetType(System.String))
            NewDataTable.Columns.Add(Col4)

            Dim Col5 As New System.Data.DataColumn("Description", GetType(System.String))
            NewDataTable.Columns.Add(Col5)

        Catch ex As Exception
            If Microsoft.Practices.EnterpriseLibrary.ExceptionHandling.ExceptionPolicy.HandleException(ex, "PresentationPolicy") Then
                Throw
            End If
            ' If the policy handles the error, the caller gets Nothing instead of a partly built
            ' table.
            NewDataTable = Nothing
        End Try
    End Function
#End Region
End Class
