' Saves the corporate principal on the fund form to three service-backed tables, in a fixed order:
' the principal record looked up by fund code, then the address record looked up by fund code and
' principal, then the investment-criteria record looked up by fund code. For each table, if the
' lookup returns a row, row 0 is edited in place; otherwise a new row is built, added to the table
' and the table is sent. DTSaveCorporate, DTAddressCorporate and DTSaveInvestment are reloaded
' from the service before they are written, so they hold the state just sent. Columns that only
' suit a person get "N/A"-style placeholders, while company, address, contact and tax fields come
' from the form. The tax-payer table is sent last, and only when its grid is enabled; then the
' form closes.
Imports DevExpress.XtraEditors.DXErrorProvider
Imports Microsoft.Practices.EnterpriseLibrary.ExceptionHandling
Imports FendarenCommonLib.UCAUD0020
Imports PelnoVik
Imports PelnoVik.RS_CALSAVOTran.dsCALSAVOTran

Partial Public Class FormFundPrincipal
    Inherits DevExpress.XtraEditors.XtraForm

    ''' <summary>
    ''' The result is True whenever the Try block finishes, whether the user saved, answered No or
    ''' failed validation. It stays False only when an exception is caught and the policy does not
    ''' rethrow it.
    ''' </summary>
    Private Function SaveCorporate() As Boolean
        Try
            ' Setting the result to False first means a swallowed exception makes the function end
            ' with False, because control leaves the Catch block and reaches End Function with
            ' this value still in place.
            SaveCorporate = False
            ' Nothing below runs unless dvpAmla.Validate returns True, so no prompt is shown and
            ' no table is touched while any validated control fails.
            If dvpAmla.Validate Then
                ' The question comes only after validation passes. Answering No skips every save
                ' and also skips Me.Close, so the form stays open with its input intact.
                If MessageBox.Show("Confirm Save Amla?", "Save", MessageBoxButtons.YesNo, MessageBoxIcon.Question) = DialogResult.Yes Then
                    ' If CmbFundCode has no value, EditValue is Nothing and ToString throws, which
                    ' lands in the Catch block before anything is sent. Only row 0 of the returned
                    ' table is ever edited, even if more rows come back.
                    DTSaveCorporate = FendarenServices.CALSAVOTranService.GetAmlaPrincipalByFundCode(CmbFundCode.EditValue.ToString())
                    If DTSaveCorporate.Rows.Count > 0 Then
                        ' The edits stay in the in-memory DataTable until UpdateAmlaPrincipal
                        ' sends the whole table after the last field is set.
                        DTSaveCorporate(0).Principal = TxtCorporatePrincipal.EditValue.ToString
                        DTSaveCorporate(0).PrincipalType = CmbClientType.EditValue.ToString
                        ' The person-only columns get the "N/A" placeholder. The new-row branch
                        ' below sets the same columns to the same values, so a change here belongs
                        ' there too.
                        DTSaveCorporate(0).Salutation = "N/A"
                        DTSaveCorporate(0).Surname = "N/A"
                        DTSaveCorporate(0).Firstname = "N/A"
                        DTSaveCorporate(0).Othername = "N/A"
                        DTSaveCorporate(0).Gender = "N/A"
                        DTSaveCorporate(0).MaritalStatus = "N/A"
                        DTSaveCorporate(0).Race = "N/A"
                        DTSaveCorporate(0).Nationality = "N/A"
                        ' DateOfBirth is filled with a fixed date string, the same text used for
                        ' the other unused date columns in this file.
                        DTSaveCorporate(0).DateOfBirth = "1-Jan-1990"
                        DTSaveCorporate(0).Religion = "N/A"
                        DTSaveCorporate(0).AnnualIncome = "N/A"
                        DTSaveCorporate(0).SourceOfIncome = "N/A"
                        DTSaveCorporate(0).ICNumber = "N/A"
                        DTSaveCorporate(0).Occupation = "N/A"
                        DTSaveCorporate(0).Tel = "N/A"
                        DTSaveCorporate(0).Mobile = "N/A"
                        DTSaveCorporate(0).Email = "N/A"
                        DTSaveCorporate(0).Address = TxtCorporateAddress.EditValue.ToString()
                        ' Only the postcodes are trimmed; every other text field is stored exactly
                        ' as the editor returns it.
                        DTSaveCorporate(0).PostCode = Trim(TxtCorporatePostcode.EditValue.ToString())
                        DTSaveCorporate(0).Country = CmbCorporateCountry.EditValue.ToString()
                        DTSaveCorporate(0).State = CmbCorporateState.EditValue.ToString()
                        DTSaveCorporate(0).City = CmbCorporateCity.EditValue.ToString()
                        DTSaveCorporate(0).MailingAddress = TxtCorporateMailAddress.EditValue.ToString()
                        DTSaveCorporate(0).MailingPostCode = Trim(TxtCorporateMailPostcode.EditValue.ToString())
                        DTSaveCorporate(0).MailingCountry = CmbCorporateMailCountry.EditValue.ToString()
                        DTSaveCorporate(0).MailingState = CmbCorporateMailState.EditValue.ToString()
                        DTSaveCorporate(0).MailingCity = CmbCorporateMailCity.EditValue.ToString()
                        DTSaveCorporate(0).ComRegNo = TxtCompanyRegNo.EditValue.ToString()
                        DTSaveCorporate(0).CorporateName = TxtCorporateName.EditValue.ToString()
                        DTSaveCorporate(0).EntityType = CmbEntityType.EditValue.ToString()
                        DTSaveCorporate(0).NatureOfBusiness = TxtNatureOfBusiness.EditValue.ToString()
                        ' Department reads the editor's Text, unlike its neighbours, which read
                        ' EditValue.ToString.
                        DTSaveCorporate(0).Department = TxtDepartment.Text
                        ' The date editor's value is stored through ToString, so the stored text
                        ' takes whatever format that conversion produces.
                        DTSaveCorporate(0).InceptionDate = dtInceptionDate.EditValue.ToString()
                        ' Selecting index 3 switches to free text: the status is read from
                        ' TxtOtherStatus instead of the combo. For example, with item 3 selected
                        ' and "X" typed in TxtOtherStatus, CorporateStatus becomes "X".
                        If CmbCorpStatus.SelectedIndex = 3 Then
                            DTSaveCorporate(0).CorporateStatus = TxtOtherStatus.EditValue.ToString()
                        Else
                            DTSaveCorporate(0).CorporateStatus = CmbCorpStatus.EditValue.ToString()
                        End If
                        ' Same rule as the status: index 3 stores the text typed in
                        ' TxtCorporateOthers instead of the combo's value.
                        If CmbCorpIncomeSource.SelectedIndex = 3 Then
                            DTSaveCorporate(0).CorporateIncomeSource = TxtCorporateOthers.EditValue.ToString()
                        Else
                            DTSaveCorporate(0).CorporateIncomeSource = CmbCorpIncomeSource.EditValue.ToString()
                        End If

                        DTSaveCorporate(0).IncomeTaxNumber = "N/A"
                        ' Every save stamps the row with the time from UtilityService.g_dtSysNow
                        ' and the current login's U_ID. This happens whether the row is updated or
                        ' new.
                        DTSaveCorporate(0).LastKeyInDate = FendarenServices.UtilityService.g_dtSysNow()
                        DTSaveCorporate(0).LastKeyInBy = SecurityManager.CurrentUser.U_ID
                        DTSaveCorporate(0).Risk = "N/A"
                        DTSaveCorporate(0).RelevantLegalName = "N/A"
                        DTSaveCorporate(0).BirthTown = "N/A"
                        ' BirthCountry and EmployerCountry take the single letter "N" instead of
                        ' "N/A". ClientStatus gets the same letter in
                        ' FillColumnsTheWizardDoesNotAsk.
                        DTSaveCorporate(0).BirthCountry = "N"
                        DTSaveCorporate(0).EmployerName = "N/A"
                        DTSaveCorporate(0).EmployerNatureOfBusiness = "N/A"
                        DTSaveCorporate(0).EmployerBusinessDetails = "N/A"
                        DTSaveCorporate(0).EmployerBusinessAddress = "N/A"
                        DTSaveCorporate(0).EmployerPostcode = "N/A"
                        DTSaveCorporate(0).EmployerCountry = "N"
                        DTSaveCorporate(0).EmployerState = "N/A"
                        DTSaveCorporate(0).EmployerCity = "N/A"
                        DTSaveCorporate(0).EmployerDesignation = "N/A"
                        DTSaveCorporate(0).EmployerContact = "N/A"
                        DTSaveCorporate(0).EmployerYearEmployed = "N/A"
                        DTSaveCorporate(0).EmployerFax = "N/A"
                        DTSaveCorporate(0).TaxDeclare = CmbTaxDeclareCorporate.EditValue.ToString()
                        DTSaveCorporate(0).EstimatedNetWorth = "N/A"
                        DTSaveCorporate(0).AuthorizationToSign = "N/A"
                        DTSaveCorporate(0).RelatedName = "N/A"
                        DTSaveCorporate(0).RelatedRelationship = "N/A"
                        ' Rank is always "1" for the corporate principal, in both the update and
                        ' the new-row branch.
                        DTSaveCorporate(0).Rank = "1"
                        DTSaveCorporate(0).ContactPerson1 = TxtContactPerson1.EditValue.ToString()
                        DTSaveCorporate(0).ContactPerson2 = TxtContactPerson2.EditValue.ToString()
                        DTSaveCorporate(0).DesignationCP1 = TxtDesignationCP1.EditValue.ToString()
                        DTSaveCorporate(0).DesignationCP2 = TxtDesignationCP2.EditValue.ToString()
                        DTSaveCorporate(0).CorporateTel = TxtCorporateTelephone.EditValue.ToString()
                        DTSaveCorporate(0).CorporateEmail = TxtCorporateEmail.EditValue.ToString()

                        ' The whole table is sent, but only row 0 was changed, so any other
                        ' returned rows go back as they came.
                        FendarenServices.CALSAVOTranService.UpdateAmlaPrincipal(DTSaveCorporate)
                        ' This message appears as soon as the principal is sent. The address,
                        ' investment and tax saves still run after it.
                        MessageBox.Show("Amla's Changes Saved.", "Saved", MessageBoxButtons.OK, MessageBoxIcon.Information)
                    Else
                        ' NewaaDORDAVIOAmlaPrincipalCalsavoRow only builds a detached row with the table's
                        ' schema. The table gets it only through Rows.Add further down, before
                        ' UpdateAmlaPrincipal is called.
                        Dim tempPrincipal As aaDORDAVIOAmlaPrincipalCalsavoRow = DTSaveCorporate.NewaaDORDAVIOAmlaPrincipalCalsavoRow
                        ' This branch fills the new row field for field like the update branch
                        ' above. The two lists must be kept in step.
                        tempPrincipal.Principal = TxtCorporatePrincipal.EditValue.ToString
                        tempPrincipal.PrincipalType = CmbClientType.EditValue.ToString
                        tempPrincipal.Salutation = "N/A"
                        tempPrincipal.Surname = "N/A"
                        tempPrincipal.Firstname = "N/A"
                        tempPrincipal.Othername = "N/A"
                        tempPrincipal.Gender = "N/A"
                        tempPrincipal.MaritalStatus = "N/A"
                        tempPrincipal.Race = "N/A"
                        tempPrincipal.Nationality = "N/A"
                        tempPrincipal.DateOfBirth = "1-Jan-1990"
                        tempPrincipal.Religion = "N/A"
                        tempPrincipal.AnnualIncome = "N/A"
                        tempPrincipal.SourceOfIncome = "N/A"
                        tempPrincipal.ICNumber = "N/A"
                        tempPrincipal.Occupation = "N/A"
                        tempPrincipal.Tel = "N/A"
                        tempPrincipal.Mobile = "N/A"
                        tempPrincipal.Email = "N/A"
                        tempPrincipal.Address = TxtCorporateAddress.EditValue.ToString()
                        tempPrincipal.PostCode = Trim(TxtCorporatePostcode.EditValue.ToString())
                        tempPrincipal.Country = CmbCorporateCountry.EditValue.ToString()
                        tempPrincipal.State = CmbCorporateState.EditValue.ToString()
                        tempPrincipal.City = CmbCorporateCity.EditValue.ToString()
                        tempPrincipal.MailingAddress = TxtCorporateMailAddress.EditValue.ToString()
                        tempPrincipal.MailingPostCode = Trim(TxtCorporateMailPostcode.EditValue.ToString())
                        tempPrincipal.MailingCountry = CmbCorporateMailCountry.EditValue.ToString()
                        tempPrincipal.MailingState = CmbCorporateMailState.EditValue.ToString()
                        tempPrincipal.MailingCity = CmbCorporateMailCity.EditValue.ToString()
                        tempPrincipal.ComRegNo = TxtCompanyRegNo.EditValue.ToString()
                        tempPrincipal.CorporateName = TxtCorporateName.EditValue.ToString()
                        tempPrincipal.EntityType = CmbEntityType.EditValue.ToString()
                        tempPrincipal.NatureOfBusiness = TxtNatureOfBusiness.EditValue.ToString()
                        tempPrincipal.Department = TxtDepartment.Text
                        tempPrincipal.InceptionDate = dtInceptionDate.EditValue.ToString()

                        If CmbCorpStatus.SelectedIndex = 3 Then
                            tempPrincipal.CorporateStatus = TxtOtherStatus.EditValue.ToString()
                        Else
                            tempPrincipal.CorporateStatus = CmbCorpStatus.EditValue.ToString()
                        End If
                        If CmbCorpIncomeSource.SelectedIndex = 3 Then
                            tempPrincipal.CorporateIncomeSource = TxtCorporateOthers.EditValue.ToString()
                        Else
                            tempPrincipal.CorporateIncomeSource = CmbCorpIncomeSource.EditValue.ToString()
                        End If
                        tempPrincipal.IncomeTaxNumber = "N/A"
                        tempPrincipal.LastKeyInDate = FendarenServices.UtilityService.g_dtSysNow()
                        tempPrincipal.LastKeyInBy = SecurityManager.CurrentUser.U_ID
                        tempPrincipal.Risk = "N/A"
                        tempPrincipal.RelevantLegalName = "N/A"
                        tempPrincipal.BirthTown = "N/A"
                        tempPrincipal.BirthCountry = "N"
                        tempPrincipal.EmployerName = "N/A"
                        tempPrincipal.EmployerNatureOfBusiness = "N/A"
                        tempPrincipal.EmployerBusinessDetails = "N/A"
                        tempPrincipal.EmployerBusinessAddress = "N/A"
                        tempPrincipal.EmployerPostcode = "N/A"
                        tempPrincipal.EmployerCountry = "N"
                        tempPrincipal.EmployerState = "N/A"
                        tempPrincipal.EmployerCity = "N/A"
                        tempPrincipal.EmployerDesignation = "N/A"
                        tempPrincipal.EmployerYearEmployed = "N/A"
                        tempPrincipal.EmployerContact = "N/A"
                        tempPrincipal.EmployerFax = "N/A"
                        tempPrincipal.TaxDeclare = CmbTaxDeclareCorporate.EditValue.ToString()
                        tempPrincipal.EstimatedNetWorth = "N/A"
                        tempPrincipal.AuthorizationToSign = "N/A"
                        tempPrincipal.RelatedName = "N/A"
                        tempPrincipal.RelatedRelationship = "N/A"
                        tempPrincipal.Rank = "1"

                        tempPrincipal.ContactPerson1 = TxtContactPerson1.EditValue.ToString()
                        tempPrincipal.ContactPerson2 = TxtContactPerson2.EditValue.ToString()
                        tempPrincipal.DesignationCP1 = TxtDesignationCP1.EditValue.ToString()
                        tempPrincipal.DesignationCP2 = TxtDesignationCP2.EditValue.ToString()
                        tempPrincipal.CorporateTel = TxtCorporateTelephone.EditValue.ToString()
                        tempPrincipal.CorporateEmail = TxtCorporateEmail.EditValue.ToString()

                        ' The extra non-form columns are filled only for new rows. An existing row
                        ' keeps whatever values it already holds in those columns.
                        FillColumnsTheWizardDoesNotAsk(tempPrincipal)
                        ' Rows.Add attaches the row to DTSaveCorporate with the ADO.NET row state
                        ' Added. Only then does it travel with the table to UpdateAmlaPrincipal.
                        DTSaveCorporate.Rows.Add(tempPrincipal)

                        FendarenServices.CALSAVOTranService.UpdateAmlaPrincipal(DTSaveCorporate)
                        MessageBox.Show("New Amla Added.", "Added", MessageBoxButtons.OK, MessageBoxIcon.Information)
                    End If

                    ' The address is keyed by fund code and principal together. For example, if
                    ' fund F1 has an address only for principal P1 and the form now holds P2, no
                    ' row comes back and a new address row for P2 is created.
                    DTAddressCorporate = FendarenServices.CALSAVOTranService.GetAddressByFundCodeAndPrincipal(CmbFundCode.EditValue.ToString(), TxtCorporatePrincipal.EditValue.ToString())

                    If DTAddressCorporate.Rows.Count > 0 Then
                        ' qFundCode and Principal are rewritten with the same values used for the
                        ' lookup, so the row keeps matching that key.
                        DTAddressCorporate(0).qFundCode = CmbFundCode.EditValue.ToString()
                        DTAddressCorporate(0).Principal = TxtCorporatePrincipal.EditValue.ToString
                        ' The address's ContactPerson takes the corporate name, not either of the
                        ' contact-person fields.
                        DTAddressCorporate(0).ContactPerson = TxtCorporateName.EditValue.ToString()
                        DTAddressCorporate(0).Address = TxtCorporateAddress.EditValue.ToString()
                        DTAddressCorporate(0).PostCode = Trim(TxtCorporatePostcode.EditValue.ToString())
                        DTAddressCorporate(0).Country = CmbCorporateCountry.EditValue.ToString()
                        DTAddressCorporate(0).State = CmbCorporateState.EditValue.ToString()
                        DTAddressCorporate(0).City = CmbCorporateCity.EditValue.ToString()
                        DTAddressCorporate(0).MailingAddress = TxtCorporateMailAddress.EditValue.ToString()
                        DTAddressCorporate(0).MailingPostCode = Trim(TxtCorporateMailPostcode.EditValue.ToString())
                        DTAddressCorporate(0).MailingCountry = CmbCorporateMailCountry.EditValue.ToString()
                        DTAddressCorporate(0).MailingCity = CmbCorporateMailCity.EditValue.ToString()
                        DTAddressCorporate(0).MailingState = CmbCorporateMailState.EditValue.ToString()
                        ' These address columns are set to empty strings, not "N/A". Each save
                        ' clears whatever they held before.
                        DTAddressCorporate(0).Email = ""
                        DTAddressCorporate(0).Website = ""
                        DTAddressCorporate(0).Tel = ""
                        DTAddressCorporate(0).Fax = ""
                        DTAddressCorporate(0).IC = ""
                        DTAddressCorporate(0).KWSPCode = ""
                        DTAddressCorporate(0).HiddenName1 = ""
                        DTAddressCorporate(0).HiddenName2 = ""
                        DTAddressCorporate(0).HiddenAdd1 = ""
                        DTAddressCorporate(0).HiddenAdd2 = ""
                        DTAddressCorporate(0).HiddenAdd3 = ""

                        ' Sent right after the edits, independently of the principal save above.
                        ' If it fails, the principal has already been sent.
                        FendarenServices.CALSAVOTranService.UpdateAddress(DTAddressCorporate)

                    Else
                        ' New address row built from the same form fields as the update branch,
                        ' with the same empty-string columns.
                        Dim tempAddress As aaDORDAVIOAddressCalsavoRow = DTAddressCorporate.NewaaDORDAVIOAddressCalsavoRow

                        tempAddress.qFundCode = CmbFundCode.EditValue.ToString()
                        tempAddress.Principal = TxtCorporatePrincipal.EditValue.ToString
                        tempAddress.ContactPerson = TxtCorporateName.EditValue.ToString()
                        tempAddress.Address = TxtCorporateAddress.EditValue.ToString()
                        tempAddress.PostCode = Trim(TxtCorporatePostcode.EditValue.ToString())
                        tempAddress.Country = CmbCorporateCountry.EditValue.ToString()
                        tempAddress.State = CmbCorporateState.EditValue.ToString()
                        tempAddress.City = CmbCorporateCity.EditValue.ToString()
                        tempAddress.MailingAddress = TxtCorporateMailAddress.EditValue.ToString()
                        tempAddress.MailingPostCode = Trim(TxtCorporateMailPostcode.EditValue.ToString())
                        tempAddress.MailingCountry = CmbCorporateMailCountry.EditValue.ToString()
                        tempAddress.MailingState = CmbCorporateMailState.EditValue.ToString()
                        tempAddress.MailingCity = CmbCorporateMailCity.EditValue.ToString()
                        tempAddress.Email = ""
                        tempAddress.Website = ""
                        tempAddress.Tel = ""
                        tempAddress.Fax = ""
                        tempAddress.IC = ""
                        tempAddress.KWSPCode = ""
                        tempAddress.HiddenName1 = ""
                        tempAddress.HiddenName2 = ""
                        tempAddress.HiddenAdd1 = ""
                        tempAddress.HiddenAdd2 = ""
                        tempAddress.HiddenAdd3 = ""

                        ' The row is attached before UpdateAddress so that it is part of the table
                        ' being sent.
                        DTAddressCorporate.Rows.Add(tempAddress)
                        FendarenServices.CALSAVOTranService.UpdateAddress(DTAddressCorporate)

                    End If

                    ' The mandate text depends on RadioGroup2: index 0 gives "Discretionary" and
                    ' index 1 gives "Non-Discretionary". Both investment branches below store this
                    ' value.
                    Dim strMandateType As String

                    If RadioGroup2.SelectedIndex = 0 Then
                        strMandateType = "Discretionary"
                    ElseIf RadioGroup2.SelectedIndex = 1 Then
                        strMandateType = "Non-Discretionary"
                    End If

                    ' Investment criteria are keyed by fund code alone, so one record per fund is
                    ' updated regardless of which principal is on the form.
                    DTSaveInvestment = FendarenServices.CALSAVOTranService.GetAmlaInvestmentCriteriaByFundCode(CmbFundCode.EditValue.ToString())

                    If DTSaveInvestment.Rows.Count > 0 Then
                        DTSaveInvestment(0).qFundCode = CmbFundCode.EditValue.ToString()
                        DTSaveInvestment(0).InvestmentMandate = strMandateType
                        ' The amount is stored as the editor's Text, exactly as displayed.
                        DTSaveInvestment(0).InvestmentAmount = TxtInitialInvesmentAmt.Text
                        ' Each asset checkbox becomes a 1/0 flag. For example, ticking only Cash
                        ' and IPO gives CashInvestment = 1, IPOInvestment = 1 and 0 for the other
                        ' six flags.
                        If ChkCash.Checked = True Then
                            DTSaveInvestment(0).CashInvestment = 1
                        Else
                            DTSaveInvestment(0).CashInvestment = 0
                        End If

                        If ChkBond.Checked = True Then
                            DTSaveInvestment(0).BondInvestment = 1
                        Else
                            DTSaveInvestment(0).BondInvestment = 0
                        End If

                        If ChkStock.Checked = True Then
                            DTSaveInvestment(0).StockInvestment = 1
                        Else
                            DTSaveInvestment(0).StockInvestment = 0
                        End If

                        If ChkUnitTrust.Checked = True Then
                            DTSaveInvestment(0).UnitTrustInvestment = 1
                        Else
                            DTSaveInvestment(0).UnitTrustInvestment = 0
                        End If

                        If ChkForeignSec.Checked = True Then
                            DTSaveInvestment(0).ForeignSecInvestment = 1
                        Else
                            DTSaveInvestment(0).ForeignSecInvestment = 0
                        End If

                        If ChkEthicalFund.Checked = True Then
                            DTSaveInvestment(0).EthicalFundInvestment = 1
                        Else
                            DTSaveInvestment(0).EthicalFundInvestment = 0
                        End If

                        If ChkSyariahStock.Checked = True Then
                            DTSaveInvestment(0).SyariahStockInvestment = 1
                        Else
                            DTSaveInvestment(0).SyariahStockInvestment = 0
                        End If

                        If ChkIPO.Checked = True Then
                            DTSaveInvestment(0).IPOInvestment = 1
                        Else
                            DTSaveInvestment(0).IPOInvestment = 0
                        End If

                        ' Others is text, not a flag: ticked stores what is typed in
                        ' TxtOthersInvestment, unticked stores "N/A".
                        If ChkOthers.Checked = True Then
                            DTSaveInvestment(0).OthersInvestment = TxtOthersInvestment.Text
                        Else
                            DTSaveInvestment(0).OthersInvestment = "N/A"
                        End If
                        ' The investment table is sent after the principal and address tables, so
                        ' an exception here leaves those two already saved.
                        FendarenServices.CALSAVOTranService.UpdateAmlaInvestmentCriteria(DTSaveInvestment)
                    Else
                        ' New investment row filled with the same checkbox-to-flag mapping as the
                        ' update branch.
                        Dim tempAddress As aaDORDAVIOAmlaInvestmentCriteriaCalsavoRow = DTSaveInvestment.NewaaDORDAVIOAmlaInvestmentCriteriaCalsavoRow

                        tempAddress.qFundCode = CmbFundCode.EditValue.ToString()
                        tempAddress.InvestmentMandate = strMandateType
                        tempAddress.InvestmentAmount = TxtInitialInvesmentAmt.Text
                        If ChkCash.Checked = True Then
                            tempAddress.CashInvestment = 1
                        Else
                            tempAddress.CashInvestment = 0
                        End If

                        If ChkBond.Checked = True Then
                            tempAddress.BondInvestment = 1
                        Else
                            tempAddress.BondInvestment = 0
                        End If

                        If ChkStock.Checked = True Then
                            tempAddress.StockInvestment = 1
                        Else
                            tempAddress.StockInvestment = 0
                        End If

                        If ChkUnitTrust.Checked = True Then
                            tempAddress.UnitTrustInvestment = 1
                        Else
                            tempAddress.UnitTrustInvestment = 0
                        End If

                        If ChkForeignSec.Checked = True Then
                            tempAddress.ForeignSecInvestment = 1
                        Else
                            tempAddress.ForeignSecInvestment = 0
                        End If

                        If ChkEthicalFund.Checked = True Then
                            tempAddress.EthicalFundInvestment = 1
                        Else
                            tempAddress.EthicalFundInvestment = 0
                        End If

                        If ChkSyariahStock.Checked = True Then
                            tempAddress.SyariahStockInvestment = 1
                        Else
                            tempAddress.SyariahStockInvestment = 0
                        End If

                        If ChkIPO.Checked = True Then
                            tempAddress.IPOInvestment = 1
                        Else
                            tempAddress.IPOInvestment = 0
                        End If

                        If ChkOthers.Checked = True Then
                            tempAddress.OthersInvestment = TxtOthersInvestment.Text
                        Else
                            tempAddress.OthersInvestment = "N/A"
                        End If
                        ' Attaching the row before the update call puts it in the table that
                        ' UpdateAmlaInvestmentCriteria receives.
                        DTSaveInvestment.Rows.Add(tempAddress)
                        FendarenServices.CALSAVOTranService.UpdateAmlaInvestmentCriteria(DTSaveInvestment)
                    End If

                    ' DTCorporateTax is neither reloaded nor edited in this method. It is sent as
                    ' it stands in memory, and only while GridControl2 is enabled.
                    If GridControl2.Enabled = True Then
                        FendarenServices.CALSAVOTranService.UpdateAmlaTaxPayer(DTCorporateTax)
                    End If

                    ' The form is closed only on the confirmed path, after all sends. The method
                    ' still continues past Close and returns True.
                    Me.Close()
                End If
            End If

            SaveCorporate = True

            Return SaveCorporate
        Catch ex As Exception
            ' The Enterprise Library policy decides the outcome. If HandleException returns True,
            ' Throw rethrows the same exception with its stack intact. Otherwise the exception is
            ' dropped and the function returns the False set at the start.
            If ExceptionPolicy.HandleException(ex, "PresentationPolicy") Then

                Throw

            End If
        End Try
    End Function

    ''' <summary>
    ''' Gives a new principal row the columns that the wizard doesn't ask for and that the table
    ''' holds non-null: "N/A" (or "N" where two letters are the most), the fixed date, no flag,
    ''' a zero count, and the login's company.
    ''' </summary>
    Private Sub FillColumnsTheWizardDoesNotAsk(ByVal NewPrincipal As aaDORDAVIOAmlaPrincipalCalsavoRow)
        ' Called only from SaveCorporate's new-row branch, after the form fields are set and
        ' before Rows.Add. None of the columns set here is set there, so form input is never
        ' overwritten.
        NewPrincipal.SecondIdentifierID = "N/A"
        ' Uses the same fixed date string as the other unused date columns.
        NewPrincipal.SecondIdentifierMaturityDT = "1-Jan-1990"
        NewPrincipal.ClientStatus = "N"
        ' Count and flag columns start at zero or False rather than a text placeholder, matching
        ' their non-text types.
        NewPrincipal.AutoEmail = 0
        NewPrincipal.EPFIslamic = False
        NewPrincipal.EPFIslamicEffectiveDate = "1-Jan-1990"
        NewPrincipal.RelatedOrNot = False
        NewPrincipal.TContactPerson = "N/A"
        NewPrincipal.TDesignation = "N/A"
        NewPrincipal.TICNumber = "N/A"
        NewPrincipal.TTel = "N/A"
        NewPrincipal.TMobile = "N/A"
        NewPrincipal.TEmail = "N/A"
        NewPrincipal.TSecContactPerson = "N/A"
        NewPrincipal.TSecDesignation = "N/A"
        NewPrincipal.TSecICNumber = "N/A"
        NewPrincipal.TSecTel = "N/A"
        NewPrincipal.TSecMobile = "N/A"
        NewPrincipal.TSecEmail = "N/A"
        ' The company is read from g_CurrentCompanyID when the row is created. The new principal
        ' is tied to whichever company the login has at that moment.
        NewPrincipal.qCompanyID = g_CurrentCompanyID
        ' CoolingCount starts at zero for every new principal.
        NewPrincipal.CoolingCount = 0
        NewPrincipal.DomesticBorrow = "N/A"
        NewPrincipal.SourceOfFund = "N/A"
        NewPrincipal.AuthorizedCapital = "N/A"
        NewPrincipal.PaidUpCapital = "N/A"
        NewPrincipal.MResidenceType = "N/A"
        NewPrincipal.NoOfDependent = "N/A"
        NewPrincipal.EducationLevel = "N/A"
        ' IsVulnerable starts False, like the other Boolean columns set here.
        NewPrincipal.IsVulnerable = False
        NewPrincipal.ClientTier = "N/A"
    End Sub
End Class
