' Loads, shows and edits a fund principal's details on a DevExpress form. A double-click on the
' control-person grid opens FormFundControlPerson as a modal dialog, filled from the service.
' LoadCorporate fills the corporate and investment sections for the fund code in m_Code. It also
' binds the shared DTCorporateTax table to GridControl2, where Insert appends a blank
' tax-residency row and Delete removes the focused one. The same-address checkboxes copy mailing
' fields into the residential fields and lock or unlock them through EnableControl. Every method
' except GridView2_KeyDown sends exceptions to the "PresentationPolicy" handler and rethrows only
' when that policy asks for it.
Imports DevExpress.XtraEditors.Filtering

Imports DevExpress.XtraReports.UI

Imports Microsoft.Practices.EnterpriseLibrary.ExceptionHandling
Imports System
Imports FendarenCommonLib
Imports PelnoVik
Imports ObreRo.FendarenCommon
Imports System.Security.Cryptography
Imports DevExpress.XtraGrid.Views.Grid
Imports System.ServiceModel
Imports System.ServiceModel.Description
Imports System.Security

Partial Public Class FormFundPrincipal
    Inherits DevExpress.XtraEditors.XtraForm

    ''' <summary>
    ''' The key values come from the focused row of GridViewDT, not from the clicked control, and
    ''' are used to fetch one control-person record. After the dialog closes, LoadControlPerson
    ''' reloads the list. If the service returns no rows, the first DT(0) throws and the exception
    ''' goes to the policy handler.
    ''' </summary>
    Private Sub GridEmailAlertList_DoubleClick(sender As Object, e As EventArgs) Handles GridControlPerson.DoubleClick
        Try
            ' Using disposes the dialog only after ShowDialog returns and the list has been
            ' reloaded.
            Using objfcp As New FormFundControlPerson
            ' The empty table created here is replaced at once by the table the service returns.
            Dim DT As New PelnoVik.RS_CALSAVOTran.dsCALSAVOTran.aaDORDAVIOAmlaControlPersonCalsavoDataTable
            DT = FendarenServices.CALSAVOTranService.GetAmlaControlPersonByPrincipalAndControlPerson(GridViewDT.GetRowCellDisplayText(GridViewDT.FocusedRowHandle, "Principal"), GridViewDT.GetRowCellDisplayText(GridViewDT.FocusedRowHandle, "ControlPerson"))
            ' The dialog's fund code comes from this form's CmbFundCode, not from the grid row.
            objfcp.CmbFundCode.SetMyValue(CmbFundCode.EditValue)
            objfcp.TxtPrincipal.EditValue = DT(0).Principal
            objfcp.TxtControlPerson.EditValue = DT(0).ControlPerson
            objfcp.CmbSalutation.EditValue = DT(0).Salutation
            objfcp.TxtSurname.EditValue = DT(0).Surname
            objfcp.TxtFirstname.EditValue = DT(0).Firstname
            objfcp.TxtOthername.EditValue = DT(0).Othername
            objfcp.CmbGender.EditValue = DT(0).Gender
            objfcp.CmbMaritalStatus.EditValue = DT(0).MaritalStatus
            objfcp.CmbRace.EditValue = DT(0).Race
            objfcp.CMBNationality.EditValue = DT(0).Nationality
            objfcp.dtDob.EditValue = DT(0).DateOfBirth
            objfcp.CmbReligion.EditValue = DT(0).Religion
            objfcp.CmbAnnualIncome.EditValue = DT(0).AnnualIncome
            objfcp.cmbSourceIncome.EditValue = DT(0).SourceOfIncome
            objfcp.TxtICPassport.EditValue = DT(0).ICNumber
            objfcp.CmbOccupation.EditValue = DT(0).Occupation
            objfcp.TxtTel.EditValue = DT(0).Tel
            objfcp.TxtMobile.EditValue = DT(0).Mobile
            objfcp.TxtEmail.EditValue = DT(0).Email
            objfcp.TxtAddress.EditValue = DT(0).Address
            objfcp.TxtPostcode.EditValue = DT(0).PostCode
            objfcp.CmbCity.SetMyValue(DT(0).City)
            objfcp.CmbState.SetMyValue(DT(0).State)
            objfcp.CmbCountry.SetMyValue(DT(0).Country)
            objfcp.TxtMailingAddress.EditValue = DT(0).MailingAddress
            objfcp.TxtMailingPostcode.EditValue = DT(0).MailingPostCode
            objfcp.CmbMailCity.SetMyValue(DT(0).MailingCity)
            objfcp.CmbMailState.SetMyValue(DT(0).MailingState)
            objfcp.CMBMailCountry.SetMyValue(DT(0).MailingCountry)
            objfcp.TxtDepartment.EditValue = DT(0).Department
            objfcp.TxtDesignation.EditValue = DT(0).Designation
            objfcp.TxtIncomeTaxNumber.EditValue = DT(0).IncomeTaxNumber
            objfcp.CmbBirthTown.SetMyValue(DT(0).BirthTown)
            objfcp.CmbBirthCountry.SetMyValue(DT(0).BirthCountry)
            objfcp.CmbPLPCP.EditValue = DT(0).ControlPLP
            objfcp.CmbPTCP.EditValue = DT(0).ControlPT
            objfcp.CmbPLACP.EditValue = DT(0).ControlPLA
            objfcp.CmbTaxDeclare.EditValue = DT(0).TaxDeclare
            objfcp.TxtLegalName.EditValue = DT(0).RelevantLegalName
            objfcp.TxtRelatedName.EditValue = DT(0).RelatedName
            objfcp.CmbRelatedRelationship.EditValue = DT(0).RelatedRelationship
            Dim FundCode As String
            Dim Principal As String
            Dim ControlPerson As String

            FundCode = GridViewDT.GetRowCellDisplayText(GridViewDT.FocusedRowHandle, "qFundCode")
            Principal = GridViewDT.GetRowCellDisplayText(GridViewDT.FocusedRowHandle, "Principal")
            ControlPerson = GridViewDT.GetRowCellDisplayText(GridViewDT.FocusedRowHandle, "ControlPerson")

            ' If CmbFundCode has no value, EditValue.ToString throws before the dialog opens, and
            ' the policy handler gets the exception.
            objfcp.SetFundCode(CmbFundCode.EditValue.ToString)
            objfcp.SetPrincipal(DT(0).Principal)
            objfcp.SetControlPerson(DT(0).ControlPerson)

            ' ShowDialog blocks until the user closes the dialog, so the reload below runs after
            ' any save made there, whatever the dialog result.
            objfcp.ShowDialog()
            LoadControlPerson()
            End Using
        Catch ex As Exception
            If (ExceptionPolicy.HandleException(ex, "PresentationPolicy")) Then
                Throw
            End If
        End Try
    End Sub
    ''' <summary>
    ''' Does nothing when m_Code is empty. Otherwise it fills the corporate fields from the first
    ''' principal row, then the address, the tax grid and the investment criteria. The investment
    ''' block runs even when no principal row exists. Both the corporate block and the investment
    ''' block read only row 0.
    ''' </summary>
    Private Sub LoadCorporate()
        Try
            If m_Code <> "" Then
                DTCorporate = FendarenServices.CALSAVOTranService.GetAmlaPrincipalByFundCode(m_Code)
                If DTCorporate.Rows.Count > 0 Then
                    TxtCorporatePrincipal.EditValue = DTCorporate(0).Principal.ToString
                    TxtCorporatePrincipal.Enabled = False
                    TxtCorporateName.EditValue = DTCorporate(0).CorporateName.ToString
                    TxtCompanyRegNo.EditValue = DTCorporate(0).ComRegNo.ToString
                    TxtNatureOfBusiness.EditValue = DTCorporate(0).NatureOfBusiness.ToString
                    dtInceptionDate.EditValue = DTCorporate(0).InceptionDate

                    ' The comparison is exact and case-sensitive against three fixed strings. Any
                    ' other stored value, for example "Sole proprietor", sets the combo to
                    ' "Others" and puts the raw text into TxtOtherStatus. Only the matched branch
                    ' disables and greys that text box.
                    If DTCorporate(0).CorporateStatus.ToString = "Incorporated in Malaysia, Bumiputera Controlled" Or DTCorporate(0).CorporateStatus.ToString = "Incorporated in Malaysia, Non-Bumipurtera Controlled" Or DTCorporate(0).CorporateStatus.ToString = "Incorporated Outside Malaysia" Then
                        CmbCorpStatus.EditValue = DTCorporate(0).CorporateStatus.ToString
                        TxtOtherStatus.Enabled = False
                        TxtOtherStatus.BackColor = Color.LightGray
                    Else
                        CmbCorpStatus.EditValue = "Others"
                        TxtOtherStatus.EditValue = DTCorporate(0).CorporateStatus.ToString
                    End If
                    ' Income source follows the same rule. The three listed texts go straight into
                    ' the combo and lock TxtCorporateOthers, and any other text becomes "Others"
                    ' plus free text.
                    If DTCorporate(0).CorporateIncomeSource.ToString = "Disposal of non-core business/ assets/ Investments" Or DTCorporate(0).CorporateIncomeSource.ToString = "Fund raising exercise such as rights issue" Or DTCorporate(0).CorporateIncomeSource.ToString = "Cash in hand/ surplus fund/ working capital" Then
                        CmbCorpIncomeSource.EditValue = DTCorporate(0).CorporateIncomeSource.ToString
                        TxtCorporateOthers.Enabled = False
                        TxtCorporateOthers.BackColor = Color.LightGray
                    Else
                        CmbCorpIncomeSource.EditValue = "Others"
                        TxtCorporateOthers.EditValue = DTCorporate(0).CorporateIncomeSource.ToString
                    End If

                    CmbEntityType.EditValue = DTCorporate(0).EntityType.ToString
                    TxtDepartment.EditValue = DTCorporate(0).Department.ToString

                    Dim DTAdd As New PelnoVik.RS_CALSAVOTran.dsCALSAVOTran.aaDORDAVIOAddressCalsavoDataTable
                    ' The address is read by fund code and the principal of the loaded row.
                    ' DTAdd(0) throws if the service returns no address row.
                    DTAdd = FendarenServices.CALSAVOTranService.GetAddressByFundCodeAndPrincipal(m_Code, DTCorporate(0).Principal.ToString)

                    TxtCorporateMailAddress.EditValue = DTAdd(0).MailingAddress.ToString
                    TxtCorporateMailPostcode.EditValue = DTAdd(0).MailingPostCode.ToString
                    CmbCorporateMailCountry.SetMyValue(DTAdd(0).MailingCountry.ToString)
                    CmbCorporateMailState.SetMyValue(DTAdd(0).MailingState.ToString)
                    CmbCorporateMailCity.SetMyValue(DTAdd(0).MailingCity.ToString)
                    TxtCorporateAddress.EditValue = DTAdd(0).Address.ToString
                    TxtCorporatePostcode.EditValue = DTAdd(0).PostCode.ToString
                    CmbCorporateCountry.SetMyValue(DTAdd(0).Country.ToString)
                    CmbCorporateState.SetMyValue(DTAdd(0).State.ToString)
                    CmbCorporateCity.SetMyValue(DTAdd(0).City.ToString)

                    CmbTaxDeclareCorporate.EditValue = DTCorporate(0).TaxDeclare.ToString
                    TxtContactPerson1.EditValue = DTCorporate(0).ContactPerson1.ToString
                    TxtContactPerson2.EditValue = DTCorporate(0).ContactPerson2.ToString
                    TxtDesignationCP1.EditValue = DTCorporate(0).DesignationCP1.ToString
                    TxtDesignationCP2.EditValue = DTCorporate(0).DesignationCP2.ToString
                    TxtCorporateTelephone.EditValue = DTCorporate(0).CorporateTel.ToString
                    TxtCorporateEmail.EditValue = DTCorporate(0).CorporateEmail.ToString


                    ' The tax-residency grid can be edited only for the two declarations that
                    ' involve other countries. Any other declaration disables it, but it is still
                    ' bound below.
                    If DTCorporate(0).TaxDeclare = "Tax resident of Malaysia and have tax residency with other countries" Or DTCorporate(0).TaxDeclare = "Not tax resident of Malaysia and have tax residency with other countries" Then
                        GridControl2.Enabled = True
                    Else
                        GridControl2.Enabled = False
                    End If

                    ' Corporate-level tax rows are the ones stored with ControlPerson "N/A", the
                    ' same marker LoadDataToGrid writes into new rows.
                    DTCorporateTax = FendarenServices.CALSAVOTranService.GetAmlaTaxPayerByPrincipalAndControlPerson(DTCorporate(0).Principal.ToString, "N/A")
                    ' Both branches bind the table first, which LoadDataToGrid needs for its cast.
                    ' With an empty principal a blank row is appended, and with a principal the
                    ' grid just takes focus.
                    If DTCorporate(0).Principal.ToString <> "" Then
                        GridControl2.DataSource = DTCorporateTax
                        GridView2.BestFitColumns()
                        GridControl2.Focus()
                    Else
                        GridControl2.DataSource = DTCorporateTax
                        GridView2.BestFitColumns()
                        LoadDataToGrid()
                    End If


                End If

                ' The criteria are keyed only by fund code, so they load whether or not a
                ' principal row was found above.
                DTInvestmentCriteria = FendarenServices.CALSAVOTranService.GetAmlaInvestmentCriteriaByFundCode(m_Code)
                If DTInvestmentCriteria.Rows.Count > 0 Then
                    ' Any mandate other than exactly "Discretionary", including an empty one,
                    ' selects the second radio option.
                    If DTInvestmentCriteria(0).InvestmentMandate = "Discretionary" Then
                        RadioGroup2.SelectedIndex = 0
                    Else
                        RadioGroup2.SelectedIndex = 1
                    End If

                    TxtInitialInvesmentAmt.EditValue = DTInvestmentCriteria(0).InvestmentAmount.ToString

                    ' "N/A" means no other investment was given. In the other branch, Checked is
                    ' set before the text, because the CheckedChanged handler clears the text box
                    ' when the box is unchecked.
                    If DTInvestmentCriteria(0).OthersInvestment = "N/A" Then
                        ChkOthers.Checked = False

                        TxtOthersInvestment.Enabled = False
                        TxtOthersInvestment.BackColor = Color.LightGray
                    Else
                        ChkOthers.Checked = True

                        TxtOthersInvestment.Enabled = True
                        TxtOthersInvestment.BackColor = Color.LightGoldenrodYellow
                        TxtOthersInvestment.EditValue = DTInvestmentCriteria(0).OthersInvestment.ToString
                    End If


                    ' Each asset flag counts as selected only when it equals 1. Zero or any other
                    ' value clears the checkbox. The same rule applies to every flag below.
                    If DTInvestmentCriteria(0).CashInvestment = 1 Then
                        ChkCash.Checked = True
                    Else
                        ChkCash.Checked = False
                    End If

                    If DTInvestmentCriteria(0).BondInvestment = 1 Then
                        ChkBond.Checked = True
                    Else
                        ChkBond.Checked = False
                    End If

                    If DTInvestmentCriteria(0).StockInvestment = 1 Then
                        ChkStock.Checked = True
                    Else
                        ChkStock.Checked = False
                    End If

                    If DTInvestmentCriteria(0).UnitTrustInvestment = 1 Then
                        ChkUnitTrust.Checked = True
                    Else
                        ChkUnitTrust.Checked = False
                    End If

                    If DTInvestmentCriteria(0).ForeignSecInvestment = 1 Then
                        ChkForeignSec.Checked = True
                    Else
                        ChkForeignSec.Checked = False
                    End If

                    If DTInvestmentCriteria(0).EthicalFundInvestment = 1 Then
                        ChkEthicalFund.Checked = True
                    Else
                        ChkEthicalFund.Checked = False
                    End If

                    If DTInvestmentCriteria(0).SyariahStockInvestment = 1 Then
                        ChkSyariahStock.Checked = True
                    Else
                        ChkSyariahStock.Checked = False
                    End If

                    If DTInvestmentCriteria(0).IPOInvestment = 1 Then
                        ChkIPO.Checked = True
                    Else
                        ChkIPO.Checked = False
                    End If


                End If
            End If

        Catch ex As Exception
            If (ExceptionPolicy.HandleException(ex, "PresentationPolicy")) Then
                Throw
            End If
        End Try
    End Sub

    ''' <summary>
    ''' Binds DTCorporateTax to GridControl2 and, if the table is empty, appends one blank row so
    ''' the user has a line to fill in. DTCorporateTax must already hold a table, or Rows.Count
    ''' throws.
    ''' </summary>
    Private Sub LoadCorporateTax()
        Try

            If DTCorporateTax.Rows.Count > 0 Then
                GridControl2.DataSource = DTCorporateTax
                GridView2.BestFitColumns()
                GridControl2.Focus()

            Else
                GridControl2.DataSource = DTCorporateTax
                GridView2.BestFitColumns()
                LoadDataToGrid()

            End If


        Catch ex As Exception
            If (ExceptionPolicy.HandleException(ex, "PresentationPolicy")) Then
                Throw
            End If
        End Try
    End Sub

    ''' <summary>
    ''' Appends one blank corporate tax row to whatever table is bound to GridControl2. It reassigns
    ''' DTCorporateTax from the DataSource so the field and the grid point at the same table. Called
    ''' from load paths and from the Insert key.
    ''' </summary>
    Private Sub LoadDataToGrid()
        Try


            ' The grid must already be bound to the typed tax-payer table before this runs,
            ' otherwise the cast fails. Callers therefore set DataSource first.
            DTCorporateTax = CType(GridControl2.DataSource, PelnoVik.RS_CALSAVOTran.dsCALSAVOTran.aaDORDAVIOAmlaTaxPayerCalsavoDataTable)

            Dim NewRow As DataRow
            NewRow = DTCorporateTax.NewRow
            ' The row takes its principal from the text box, so TxtCorporatePrincipal must hold a
            ' value. A Nothing EditValue throws here.
            NewRow("Principal") = TxtCorporatePrincipal.EditValue.ToString
            ' "N/A" marks the row as belonging to the corporation itself rather than to a control
            ' person, and it matches the key LoadCorporate queries with.
            NewRow("ControlPerson") = "N/A"
            NewRow("qCountryID") = ""
            NewRow("TIN") = ""
            NewRow("Reason") = ""
            NewRow("ReasonDetails") = ""

            ' The row is added to the bound table, so the grid shows it without rebinding.
            DTCorporateTax.Rows.Add(NewRow)
            GridControl2.Focus()
        Catch ex As Exception
            If (ExceptionPolicy.HandleException(ex, "PresentationPolicy")) Then
                Throw
            End If
        End Try
    End Sub

    ''' <summary>
    ''' Insert on key release appends a new blank tax row. Delete is handled separately on key down.
    ''' </summary>
    Private Sub GridView2_Keyup(sender As Object, e As KeyEventArgs) Handles GridView2.KeyUp
        Try
            If e.KeyCode = Keys.Insert Then
                LoadDataToGrid()
                e.Handled = True
            End If

        Catch ex As Exception
            If (ExceptionPolicy.HandleException(ex, "PresentationPolicy")) Then
                Throw
            End If
        End Try
    End Sub

    ''' <summary>
    ''' Deletion runs only after the user confirms. This handler has no Try block, so its errors do
    ''' not pass through the presentation policy.
    ''' </summary>
    Private Sub GridView2_KeyDown(sender As Object, e As KeyEventArgs) Handles GridView2.KeyDown
        If e.KeyCode = Keys.Delete Then
            If MessageBox.Show("Delete row?", "Confirmation", MessageBoxButtons.YesNo) = DialogResult.Yes Then
                ' The sender is cast to GridView, which holds here because the handler is wired
                ' only to GridView2.
                Dim gv As GridView = sender
                ' DeleteRow removes the focused row through the view, which updates the bound
                ' DTCorporateTax.
                gv.DeleteRow(gv.FocusedRowHandle)
            End If
        End If
    End Sub

    ''' <summary>
    ''' The lookup editors are swapped in only for cells in the focused row. Other rows keep the
    ''' column's default editor, so non-focused rows show their stored value as plain text.
    ''' </summary>
    Private Sub GridView2_CustomRowCellEdit(sender As Object, e As DevExpress.XtraGrid.Views.Grid.CustomRowCellEditEventArgs) Handles GridView2.CustomRowCellEdit
        Try
            If e.Column.FieldName = "qCountryID" And e.RowHandle = Me.GridView2.FocusedRowHandle Then
                ' The country list is fetched from the lookup service each time this event is
                ' raised for the focused qCountryID cell.
                cmbCountryIDCP.DataSource = FendarenServices.UtilityService.GetLookUpData("qCountryID|CountryName", "aaDORDAVIOCountryCalsavo", Nothing, Nothing, Nothing, Nothing)
                ' Display and value members are both qCountryID, so the cell shows and stores the
                ' country code, not the country name.
                cmbCountryIDCP.DisplayMember = "qCountryID"
                cmbCountryIDCP.ValueMember = "qCountryID"
                GridControl2.RepositoryItems.Add(cmbCountryIDCP)
                e.RepositoryItem = cmbCountryIDCP
            End If

            ' The reason list is built in memory with three codes, A, B and C, each with a
            ' description. Value and display are both "Reason", so the cell stores the single
            ' letter, for example "B" for "No TIN is required".
            If e.Column.FieldName = "Reason" And e.RowHandle = Me.GridView2.FocusedRowHandle Then
                Dim dtDep As New DataTable
                dtDep.TableName = "dtTransfer"
                dtDep.Columns.Add("Reason")
                dtDep.Columns.Add("Details")
                dtDep.Rows.Add("A", "The country does not issue TINs")
                dtDep.Rows.Add("B", "No TIN is required")
                dtDep.Rows.Add("C", "Unable to obtain TIN")
                cmbReasonCPLookup.DataSource = dtDep
                cmbReasonCPLookup.ValueMember = "Reason"
                cmbReasonCPLookup.DisplayMember = "Reason"
                GridControl2.RepositoryItems.Add(cmbReasonCPLookup)
                e.RepositoryItem = cmbReasonCPLookup
            End If
        Catch ex As Exception
            If (ExceptionPolicy.HandleException(ex, "PresentationPolicy")) Then
                Throw
            End If
        End Try
    End Sub

    ''' <summary>
    ''' When checked, the current mailing address is copied into the residential fields, which are
    ''' then disabled through EnableControl under the "Address" group. The copy happens only when
    ''' the check state changes, so later edits to the mailing fields are not copied across.
    ''' </summary>
    Private Sub CheckEditSameAdd_CheckedChanged(sender As Object, e As EventArgs) Handles CheckEditSameAdd.CheckedChanged
        Try
            If CheckEditSameAdd.Checked Then
                TxtAddress.Text = TxtMailingAddress.Text
                TxtPostcode.Text = TxtMailingPostcode.Text
                CmbCity.SetMyValue(CmbMailCity.EditValue)
                CmbState.SetMyValue(CmbMailState.EditValue)
                CmbCountry.SetMyValue(CMBMailCountry.EditValue)
                EnableControl(False, "Address")
            Else
                TxtAddress.Text = ""
                TxtPostcode.Text = ""
                CmbCity.EditValue = ""
                CmbState.EditValue = ""
                CmbCountry.EditValue = ""
                EnableControl(True, "Address")
            End If

        Catch ex As Exception
            If (ExceptionPolicy.HandleException(ex, "PresentationPolicy")) Then
                Throw
            End If
        End Try
    End Sub

    ''' <summary>
    ''' The free-text investment box is editable only while "Others" is checked. Unchecking erases
    ''' its text, so an unchecked state never keeps a stale value.
    ''' </summary>
    Private Sub CheckEditOthersInvestment_CheckedChanged(sender As Object, e As EventArgs) Handles ChkOthers.CheckedChanged
        Try
            If ChkOthers.Checked Then
                TxtOthersInvestment.Enabled = True
                TxtOthersInvestment.BackColor = Color.LightGoldenrodYellow
            Else
                TxtOthersInvestment.Enabled = False
                TxtOthersInvestment.BackColor = Color.LightGray
                TxtOthersInvestment.Text = ""
            End If
        Catch ex As Exception
            If (ExceptionPolicy.HandleException(ex, "PresentationPolicy")) Then
                Throw
            End If
        End Try
    End Sub

    ''' <summary>
    ''' Uses the same copy-and-lock pattern for the joint applicant's address, under the "JAAddress"
    ''' group in EnableControl. Unchecking clears the five residential fields.
    ''' </summary>
    Private Sub CheckEditSameAddJointApplicant_CheckedChanged(sender As Object, e As EventArgs) Handles CheckEditSameAddJointApplicant.CheckedChanged
        Try
            If CheckEditSameAddJointApplicant.Checked Then
                TxtJointApplicantAddress.Text = TxtJointApplicantMailAddress.Text
                TxtJointApplicantPostcode.Text = TxtJointApplicantMailPostcode.Text
                CmbJointApplicantCity.SetMyValue(CmbJointApplicantMailCity.EditValue)
                CmbJointApplicantState.SetMyValue(CmbJointApplicantMailState.EditValue)
                CmbJointApplicantCountry.SetMyValue(CmbJointApplicantMailCountry.EditValue)
                EnableControl(False, "JAAddress")
            Else
                TxtJointApplicantAddress.Text = ""
                TxtJointApplicantPostcode.Text = ""
                CmbJointApplicantCity.EditValue = ""
                CmbJointApplicantState.EditValue = ""
                CmbJointApplicantCountry.EditValue = ""
                EnableControl(True, "JAAddress")
            End If

        Catch ex As Exception
            If (ExceptionPolicy.HandleException(ex, "PresentationPolicy")) Then
                Throw
            End If
        End Try
    End Sub

    ''' <summary>
    ''' Uses the same copy-and-lock pattern for the corporate address, under the "CorporateAddress"
    ''' group. Unchecking clears the copied fields and re-enables them.
    ''' </summary>
    Private Sub CheckEditSameAddCorporate_CheckedChanged(sender As Object, e As EventArgs) Handles CheckEditSameAddCorporate.CheckedChanged
        Try
            If CheckEditSameAddCorporate.Checked Then
                TxtCorporateAddress.Text = TxtCorporateMailAddress.Text
                TxtCorporatePostcode.Text = TxtCorporateMailPostcode.Text
                CmbCorporateCity.SetMyValue(CmbCorporateMailCity.EditValue)
                CmbCorporateState.SetMyValue(CmbCorporateMailState.EditValue)
                CmbCorporateCountry.SetMyValue(CmbCorporateMailCountry.EditValue)
                EnableControl(False, "CorporateAddress")
            Else
                TxtCorporateAddress.Text = ""
                TxtCorporatePostcode.Text = ""
                CmbCorporateCity.EditValue = ""
                CmbCorporateState.EditValue = ""
                CmbCorporateCountry.EditValue = ""
                EnableControl(True, "CorporateAddress")
            End If

        Catch ex As Exception
            If (ExceptionPolicy.HandleException(ex, "PresentationPolicy")) Then
                Throw
            End If
        End Try
    End Sub


End Class
