' Manages the tax-residency grids and the control person list on the principal form. The
' individual grid (GridView1) and the joint grid (GridView3) swap in lookup editors only for the
' country and reason cells of the focused row. The joint grid also gets a blank row when its
' shared DTJointTax table is empty or when Insert is pressed, and loses the focused row on Delete
' after a prompt. The control person region reloads GridControlPerson from the service by the
' corporate principal after each dialog, delete or refresh, and can export the grid to an .xls
' file. Most handlers pass exceptions to the "PresentationPolicy" exception policy and rethrow
' only when the policy returns True.
Imports DevExpress.XtraEditors.Repository


Partial Public Class FormFundPrincipal
    Inherits DevExpress.XtraEditors.XtraForm

    ''' <summary>
    ''' The grid raises this for each cell it needs an editor for. Setting e.RepositoryItem replaces
    ''' the column's editor for that one cell, and leaving it unset keeps the default.
    ''' </summary>
    Private Sub GridView1_CustomRowCellEdit(sender As Object, e As DevExpress.XtraGrid.Views.Grid.CustomRowCellEditEventArgs) Handles GridView1.CustomRowCellEdit
        Try
            ' Only the cell whose row handle equals the focused row handle gets the
            ' lookup editor. Other rows keep the column's default editor.
            If e.Column.FieldName = "qCountryID" And e.RowHandle = GridView1.FocusedRowHandle Then

                ' The country list is fetched from the service each time the focused country cell
                ' asks for an editor. Display and value members are both qCountryID, so the cell
                ' both stores and shows the country code.
                cmbCountryIDIndividual.DataSource = PelnoVik.FendarenServices.UtilityService.GetLookUpData("qCountryID|CountryName", "aaDORDAVIOCountryCalsavo", Nothing, Nothing, Nothing, Nothing)
                cmbCountryIDIndividual.DisplayMember = "qCountryID"
                cmbCountryIDIndividual.ValueMember = "qCountryID"
                GridControl1.RepositoryItems.Add(cmbCountryIDIndividual)
                e.RepositoryItem = cmbCountryIDIndividual
            End If
            If e.Column.FieldName = "Reason" And e.RowHandle = GridView1.FocusedRowHandle Then

                ' The reason codes are built here rather than fetched. Because value and display
                ' member are both "Reason", picking the row "B" / "No TIN is required" writes just
                ' "B" into the cell.
                Dim dataTable = New DataTable()
                dataTable.TableName = "dtTransfer"
                dataTable.Columns.Add("Reason")
                dataTable.Columns.Add("Details")

                dataTable.Rows.Add("A", "The country does not issue TINs")
                dataTable.Rows.Add("B", "No TIN is required")
                dataTable.Rows.Add("C", "Unable to obtain TIN")

                cmbReasonLookup.DataSource = dataTable
                cmbReasonLookup.ValueMember = "Reason"
                cmbReasonLookup.DisplayMember = "Reason"
                GridControl1.RepositoryItems.Add(cmbReasonLookup)
                e.RepositoryItem = cmbReasonLookup

            End If
        Catch ex As Exception
            ' HandleException returns True when the policy asks for a rethrow. A bare Throw then
            ' rethrows the same exception with its stack trace.
            If Microsoft.Practices.EnterpriseLibrary.ExceptionHandling.ExceptionPolicy.HandleException(ex, "PresentationPolicy") Then Throw
        End Try
    End Sub

    ''' <summary>
    ''' Binds DTJointTax to the joint grid in both branches. An empty table is seeded with one blank
    ''' row through LoadDataToGridJoint so the user has a row to fill. A non-empty table only gets
    ''' focus.
    ''' </summary>
    Private Sub LoadJointTax()
        Try

            If DTJointTax.Rows.Count > 0 Then
                GridControl3.DataSource = DTJointTax
                GridView3.BestFitColumns()
                GridControl3.Focus()
            Else
                GridControl3.DataSource = DTJointTax
                GridView3.BestFitColumns()
                LoadDataToGridJoint()
            End If
        Catch ex As Exception
            If Microsoft.Practices.EnterpriseLibrary.ExceptionHandling.ExceptionPolicy.HandleException(ex, "PresentationPolicy") Then Throw
        End Try
    End Sub


    ''' <summary>
    ''' Appends a blank tax-residency row for the joint applicant.
    ''' </summary>
    Private Sub LoadDataToGridJoint()
        Try

            ' The table is read back from the grid's DataSource, so the row goes into whatever
            ' table is bound now, and DTJointTax is re-pointed to it. The bound table must have
            ' the Principal, ControlPerson, qCountryID, TIN, Reason and ReasonDetails columns or
            ' the assignments below throw.
            DTJointTax = GridControl3.DataSource
            Dim NewRow As DataRow = DTJointTax.NewRow
            ' An empty joint applicant box gives an empty Principal. Otherwise EditValue is used,
            ' so EditValue must be set whenever Text is not empty.
            If TxtJointApplicantPrincipal.Text = "" Then
                NewRow("Principal") = ""
            Else
                NewRow("Principal") = TxtJointApplicantPrincipal.EditValue.ToString
            End If




            ' Joint applicant rows have no control person, so the column gets the fixed marker
            ' "N/A" instead of a code.
            NewRow("ControlPerson") = "N/A"
            NewRow("qCountryID") = ""
            NewRow("TIN") = ""
            NewRow("Reason") = ""
            NewRow("ReasonDetails") = ""

            DTJointTax.Rows.Add(NewRow)
            GridControl3.Focus()

        Catch ex As Exception
            If Microsoft.Practices.EnterpriseLibrary.ExceptionHandling.ExceptionPolicy.HandleException(ex, "PresentationPolicy") Then Throw
        End Try
    End Sub

    ''' <summary>
    ''' Fires once per Insert key release, so each press appends one more blank row through
    ''' LoadDataToGridJoint.
    ''' </summary>
    Private Sub GridView3_Keyup(sender As Object, e As KeyEventArgs) Handles GridView3.KeyUp
        Try
            ' Check for the Insert Key being pressed
            If e.KeyCode = Keys.Insert Then
                LoadDataToGridJoint()
                e.Handled = True
            End If
        Catch ex As Exception
            If Microsoft.Practices.EnterpriseLibrary.ExceptionHandling.ExceptionPolicy.HandleException(ex, "PresentationPolicy") Then Throw
        End Try

    End Sub

    ''' <summary>
    ''' The row is removed only after the user answers Yes. DeleteRow acts on the focused row handle
    ''' of the view that raised the event.
    ''' </summary>
    Private Sub GridView3_KeyDown(sender As Object, e As KeyEventArgs) Handles GridView3.KeyDown
        If e.KeyCode = Keys.Delete Then

            Dim view As DevExpress.XtraGrid.Views.Grid.GridView = sender

            If MessageBox.Show("Delete row?", "Confirmation", MessageBoxButtons.YesNo) = Windows.Forms.DialogResult.Yes Then
                view.DeleteRow(view.FocusedRowHandle)
            End If

        End If
    End Sub

    ''' <summary>
    ''' Works like GridView1_CustomRowCellEdit but uses the joint grid's own repository items,
    ''' cmbCountryIDJoint and cmbReasonJALookup, and registers them on GridControl3.
    ''' </summary>
    Private Sub GridView3_CustomRowCellEdit(sender As Object, e As DevExpress.XtraGrid.Views.Grid.CustomRowCellEditEventArgs) Handles GridView3.CustomRowCellEdit
        Try
            If e.Column.FieldName = "qCountryID" And e.RowHandle = GridView3.FocusedRowHandle Then

                cmbCountryIDJoint.DataSource = PelnoVik.FendarenServices.UtilityService.GetLookUpData("qCountryID|CountryName", "aaDORDAVIOCountryCalsavo", Nothing, Nothing, Nothing, Nothing)
                cmbCountryIDJoint.DisplayMember = "qCountryID"
                cmbCountryIDJoint.ValueMember = "qCountryID"
                GridControl3.RepositoryItems.Add(cmbCountryIDJoint)
                e.RepositoryItem = cmbCountryIDJoint
            End If
            If e.Column.FieldName = "Reason" And e.RowHandle = GridView3.FocusedRowHandle Then

                Dim dataTable = New DataTable()
                dataTable.TableName = "dtTransfer"
                dataTable.Columns.Add("Reason")
                dataTable.Columns.Add("Details")

                dataTable.Rows.Add("A", "The country does not issue TINs")
                dataTable.Rows.Add("B", "No TIN is required")
                dataTable.Rows.Add("C", "Unable to obtain TIN")

                cmbReasonJALookup.DataSource = dataTable
                cmbReasonJALookup.ValueMember = "Reason"
                cmbReasonJALookup.DisplayMember = "Reason"
                GridControl3.RepositoryItems.Add(cmbReasonJALookup)
                e.RepositoryItem = cmbReasonJALookup
            End If
        Catch ex As Exception
            If Microsoft.Practices.EnterpriseLibrary.ExceptionHandling.ExceptionPolicy.HandleException(ex, "PresentationPolicy") Then Throw
        End Try

    End Sub
#Region "Control Person"
    ''' <summary>
    ''' Fills the control person grid for the corporate principal. The other handlers in this region
    ''' call it after any change so the grid matches the stored data.
    ''' </summary>
    Private Sub LoadControlPerson()
        Try
            Dim ControlPersonDT As PelnoVik.RS_CALSAVOTran.dsCALSAVOTran.aaDORDAVIOAmlaControlPersonCalsavoDataTable = New PelnoVik.RS_CALSAVOTran.dsCALSAVOTran.aaDORDAVIOAmlaControlPersonCalsavoDataTable

            ' Reloads every control person of the corporate principal, which must be set.
            ControlPersonDT = PelnoVik.FendarenServices.CALSAVOTranService.GetAmlaControlPersonByPrincipal(TxtCorporatePrincipal.EditValue.ToString)

            ' Clearing the data source before assigning the new table makes the grid rebind to the
            ' freshly fetched table.
            GridControlPerson.DataSource = Nothing
            GridControlPerson.DataSource = ControlPersonDT

        Catch ex As Exception
            If Microsoft.Practices.EnterpriseLibrary.ExceptionHandling.ExceptionPolicy.HandleException(ex, "PresentationPolicy") Then Throw
        End Try
    End Sub

    ''' <summary>
    ''' Opens the control person dialog for a new entry, keyed by the current fund code and
    ''' corporate principal. Both EditValues must be non-null because ToString is called on them.
    ''' After the modal dialog closes, the list is reloaded so the new entry shows.
    ''' </summary>
    Private Sub BtnNewDTAlert_Click(sender As Object, e As EventArgs) Handles btnNewDTAlert.Click
        Try

            Dim FormCP As FormFundControlPerson
            FormCP = New FormFundControlPerson
            FormCP.SetFundCode(CmbFundCode.EditValue.ToString)
            FormCP.SetPrincipal(TxtCorporatePrincipal.EditValue.ToString)
            FormCP.ShowDialog()
            FormCP.Dispose()
            LoadControlPerson()

        Catch ex As Exception
            If Microsoft.Practices.EnterpriseLibrary.ExceptionHandling.ExceptionPolicy.HandleException(ex, "PresentationPolicy") Then Throw
        End Try
    End Sub

    Private Sub BtnRefreshDTAlert_Click(sender As Object, e As EventArgs) Handles btnRefreshDTAlert.Click
        Try
            LoadControlPerson()

        Catch ex As Exception
            If Microsoft.Practices.EnterpriseLibrary.ExceptionHandling.ExceptionPolicy.HandleException(ex, "PresentationPolicy") Then Throw
        End Try
    End Sub

    ''' <summary>
    ''' Finds the stored record by the focused row's Principal and ControlPerson display text,
    ''' copies every field into the dialog's editors, and then passes the key values through the Set
    ''' methods.
    ''' </summary>
    Private Sub BtnEditDTAlert_Click(sender As Object, e As EventArgs) Handles btnEditDTAlert.Click
        Try
            Dim FormCP As FormFundControlPerson
            FormCP = New FormFundControlPerson
            Dim CPTable As New PelnoVik.RS_CALSAVOTran.dsCALSAVOTran.aaDORDAVIOAmlaControlPersonCalsavoDataTable
            CPTable = PelnoVik.FendarenServices.CALSAVOTranService.GetAmlaControlPersonByPrincipalAndControlPerson(GridViewDT.GetRowCellDisplayText(GridViewDT.FocusedRowHandle, "Principal"), GridViewDT.GetRowCellDisplayText(GridViewDT.FocusedRowHandle, "ControlPerson"))

            ' When no record matches, the dialog is never shown and is only disposed.
            If CPTable.Rows.Count > 0 Then

                ' Lookup combos such as fund code, city, state, country and birth place are filled
                ' through SetMyValue. Plain editors get EditValue.
                FormCP.CmbFundCode.SetMyValue(CmbFundCode.EditValue)
                FormCP.TxtPrincipal.EditValue = CPTable(0).Principal
                FormCP.TxtControlPerson.EditValue = CPTable(0).ControlPerson
                FormCP.CmbSalutation.EditValue = CPTable(0).Salutation
                FormCP.TxtSurname.EditValue = CPTable(0).Surname
                FormCP.TxtFirstname.EditValue = CPTable(0).Firstname
                FormCP.TxtOthername.EditValue = CPTable(0).Othername
                FormCP.CmbGender.EditValue = CPTable(0).Gender
                FormCP.CmbMaritalStatus.EditValue = CPTable(0).MaritalStatus
                FormCP.CmbRace.EditValue = CPTable(0).Race
                FormCP.CMBNationality.EditValue = CPTable(0).Nationality
                FormCP.dtDob.EditValue = CPTable(0).DateOfBirth
                FormCP.CmbReligion.EditValue = CPTable(0).Religion
                FormCP.CmbAnnualIncome.EditValue = CPTable(0).AnnualIncome
                FormCP.cmbSourceIncome.EditValue = CPTable(0).SourceOfIncome
                FormCP.TxtICPassport.EditValue = CPTable(0).ICNumber
                FormCP.CmbOccupation.EditValue = CPTable(0).Occupation
                FormCP.TxtTel.EditValue = CPTable(0).Tel
                FormCP.TxtMobile.EditValue = CPTable(0).Mobile
                FormCP.TxtEmail.EditValue = CPTable(0).Email
                FormCP.TxtAddress.EditValue = CPTable(0).Address
                FormCP.TxtPostcode.EditValue = CPTable(0).PostCode
                FormCP.CmbCity.SetMyValue(CPTable(0).City)
                FormCP.CmbState.SetMyValue(CPTable(0).State)
                FormCP.CmbCountry.SetMyValue(CPTable(0).Country)
                FormCP.TxtMailingAddress.EditValue = CPTable(0).MailingAddress
                FormCP.TxtMailingPostcode.EditValue = CPTable(0).MailingPostCode
                FormCP.CmbMailCity.SetMyValue(CPTable(0).MailingCity)
                FormCP.CmbMailState.SetMyValue(CPTable(0).MailingState)
                FormCP.CMBMailCountry.SetMyValue(CPTable(0).MailingCountry)
                FormCP.TxtDepartment.EditValue = CPTable(0).Department
                FormCP.TxtDesignation.EditValue = CPTable(0).Designation
                FormCP.TxtIncomeTaxNumber.EditValue = CPTable(0).IncomeTaxNumber
                FormCP.CmbBirthTown.SetMyValue(CPTable(0).BirthTown)
                FormCP.CmbBirthCountry.SetMyValue(CPTable(0).BirthCountry)
                FormCP.CmbPLPCP.EditValue = CPTable(0).ControlPLP
                FormCP.CmbPTCP.EditValue = CPTable(0).ControlPT
                FormCP.CmbPLACP.EditValue = CPTable(0).ControlPLA
                FormCP.CmbTaxDeclare.EditValue = CPTable(0).TaxDeclare
                FormCP.TxtLegalName.EditValue = CPTable(0).RelevantLegalName
                FormCP.TxtRelatedName.EditValue = CPTable(0).RelatedName
                FormCP.CmbRelatedRelationship.EditValue = CPTable(0).RelatedRelationship
                Dim QFundCode, Principal, ControlPerson As String
                QFundCode = GridViewDT.GetRowCellDisplayText(GridViewDT.FocusedRowHandle, "qFundCode")
                Principal = GridViewDT.GetRowCellDisplayText(GridViewDT.FocusedRowHandle, "Principal")
                ControlPerson = GridViewDT.GetRowCellDisplayText(GridViewDT.FocusedRowHandle, "ControlPerson")


                ' The keys are handed over after the editors are filled, using the fetched
                ' record's Principal and ControlPerson rather than the grid text.
                FormCP.SetFundCode(CmbFundCode.EditValue.ToString)
                FormCP.SetPrincipal(CPTable(0).Principal)
                FormCP.SetControlPerson(CPTable(0).ControlPerson)

                FormCP.ShowDialog()
                ' The list is reloaded once the dialog closes, whatever the user did in it.
                LoadControlPerson()
            End If
            FormCP.Dispose()

        Catch ex As Exception
            If Microsoft.Practices.EnterpriseLibrary.ExceptionHandling.ExceptionPolicy.HandleException(ex, "PresentationPolicy") Then Throw
        End Try
    End Sub

    ''' <summary>
    ''' Deletes a control person and its related rows across four tables. The control person code is
    ''' the display text of the focused row's third column (Columns.Item(2)).
    ''' </summary>
    Private Sub BtnDeleteDTAlert_Click(sender As Object, e As EventArgs) Handles btnDeleteDTAlert.Click
        Try
            Dim Val As String

            Val = ""
            Val = GridViewDT.GetRowCellDisplayText(GridViewDT.FocusedRowHandle, GridViewDT.Columns.Item(2).FieldName)

            ' An empty code means no row is focused or the cell is blank, so the user gets the
            ' record-not-found message and nothing is deleted. With a code such as "CP01", the
            ' prompt reads Str_DeleteRequest followed by "CP01?".
            If Val.Length > 0 Then
                If MessageBox.Show(MYLanguage.Str_DeleteRequest + Val + "?", MYLanguage.Str_Delete, _
                   MessageBoxButtons.YesNo, MessageBoxIcon.Question) = System.Windows.Forms.DialogResult.Yes Then
                    Dim CPTable As New PelnoVik.RS_CALSAVOTran.dsCALSAVOTran.aaDORDAVIOAmlaControlPersonCalsavoDataTable
                    ' The lookup uses the header's corporate principal, not the focused row's
                    ' value.
                    CPTable = PelnoVik.FendarenServices.CALSAVOTranService.GetAmlaControlPersonByPrincipalAndControlPerson(TxtCorporatePrincipal.EditValue.ToString, Val)
                    If CPTable.Rows.Count > 0 Then
                        ' Delete only marks the row. The Update call sends that pending delete to
                        ' the service, and the grid is reloaded at once to drop the entry.
                        CPTable(0).Delete()
                        PelnoVik.FendarenServices.CALSAVOTranService.UpdateAmlaControlPerson(CPTable)
                        LoadControlPerson()
                    End If

                    Dim AddressTable As New PelnoVik.RS_CALSAVOTran.dsCALSAVOTran.aaDORDAVIOAddressCalsavoDataTable
                    ' The address is looked up with the control person code passed as the
                    ' principal argument, together with the fund code.
                    AddressTable = PelnoVik.FendarenServices.CALSAVOTranService.GetAddressByFundCodeAndPrincipal(CmbFundCode.EditValue.ToString, Val)
                    If AddressTable.Rows.Count > 0 Then
                        AddressTable(0).Delete()
                        PelnoVik.FendarenServices.CALSAVOTranService.UpdateAddress(AddressTable)
                    End If

                    Dim TaxPayerTable As New PelnoVik.RS_CALSAVOTran.dsCALSAVOTran.aaDORDAVIOAmlaTaxPayerCalsavoDataTable
                    ' Tax payer rows are fetched by control person code alone, and only those of
                    ' the corporate principal are deleted.
                    TaxPayerTable = PelnoVik.FendarenServices.CALSAVOTranService.GetAmlaTaxPayerByControlPerson(Val)
                    ' Only the first matching row is deleted in the other tables, and each table is
                    ' saved by its own service call. If a later call fails, the earlier deletes
                    ' stay saved.
                    If TaxPayerTable.Rows.Count > 0 Then
                        ' The loop walks the array that Select() returns instead of the Rows
                        ' collection, so marking rows deleted does not disturb the loop.
                        For Each TaxRow As DataRow In TaxPayerTable.Select()
                            ' Rows of other principals keep their state, so the update call below
                            ' changes only this principal's rows.
                            If TaxRow("Principal").ToString = TxtCorporatePrincipal.EditValue.ToString Then TaxRow.Delete()
                        Next
                        PelnoVik.FendarenServices.CALSAVOTranService.UpdateAmlaTaxPayer(TaxPayerTable)
                    End If

                    Dim TaggingTable As New PelnoVik.RS_CALSAVOTran.dsCALSAVOTran.aaDORDAVIOAmlaTaggingCalsavoDataTable
                    ' Tagging rows are matched on all three keys: fund code, corporate principal
                    ' and control person code.
                    TaggingTable = PelnoVik.FendarenServices.CALSAVOTranService.GetAmlaTaggingByFundCodeAndPrincipalAndControlPerson(CmbFundCode.EditValue.ToString, TxtCorporatePrincipal.EditValue.ToString, Val)
                    If TaggingTable.Rows.Count > 0 Then
                        TaggingTable(0).Delete()
                        PelnoVik.FendarenServices.CALSAVOTranService.UpdateAmlaTagging(TaggingTable)
                    End If

                End If
            Else
                MessageBox.Show(MYLanguage.Str_RecordNotFound, MYLanguage.Str_Stop, _
            MessageBoxButtons.OK, MessageBoxIcon.Error)
                Exit Sub
            End If


        Catch ex As Exception
            If Microsoft.Practices.EnterpriseLibrary.ExceptionHandling.ExceptionPolicy.HandleException(ex, "PresentationPolicy") Then Throw
        End Try
    End Sub

    ''' <summary>
    ''' Exports the control person grid to an Excel .xls file chosen by the user.
    ''' </summary>
    Private Sub BtnExcelDTAlert_Click(sender As Object, e As EventArgs) Handles btnExcelDTAlert.Click
        Try

            Dim SaveFilex As SaveFileDialog = New SaveFileDialog
            SaveFilex.Filter = "Excel file|*.xls"
            SaveFilex.ShowDialog()

            ' The dialog result is not checked. Cancelling leaves FileName empty, so this test
            ' alone stops the export.
            If SaveFilex.FileName <> "" Then
                GridControlPerson.ExportToXls(SaveFilex.FileName)
            End If

        Catch ex As Exception
            If Microsoft.Practices.EnterpriseLibrary.ExceptionHandling.ExceptionPolicy.HandleException(ex, "PresentationPolicy") Then Throw
        End Try
    End Sub

#End Region

End Class
