Imports DevExpress.XtraEditors
Imports DevExpress.XtraLayout
Imports DevExpress.Utils
Imports DevExpress.XtraGrid.Columns
Imports System.Windows.Forms
Imports System.IO.Compression
Imports PelnoVik
Imports PelnoVik.FendarenServices
Imports System.Math
Imports DevExpress.XtraGrid
Imports DevExpress.XtraEditors.Repository
Imports System.Drawing
Imports Microsoft.Practices.EnterpriseLibrary.ExceptionHandling

Partial Public Class FormFundPrincipal
    Inherits DevExpress.XtraEditors.XtraForm

#Region "Method"


    ''' <summary>
    ''' Writes the principal, the optional joint applicant, both addresses, tagging, investment
    ''' criteria and tax-payer grids in that order, each through its own service call. The result is
    ''' True whenever no exception escapes, and that includes a failed validation or a No at the
    ''' prompt. It is False only when an exception is handled by the policy and not rethrown. An
    ''' exception in any step stops the steps after it, and the calls already made are not undone
    ''' here.
    ''' </summary>
    Private Function SaveIndividual() As Boolean
        ' Everything from here to Me.Close runs inside this one Try. The exception can come from
        ' any EditValue.ToString on a control whose EditValue is Nothing, from any service call,
        ' or from closing the form. Whatever the source, it skips the remaining statements and
        ' goes to the single handler at the end. No step has its own recovery or retry.
        Try
            ' Set before any work so that an exception absorbed by the handler below leaves the
            ' result False.
            SaveIndividual = False
            ' AuthorizeSign is kept as display text, not as the radio index. The stored column
            ' therefore holds one of three fixed English phrases. Editing a phrase here changes
            ' what later saves write, while rows saved earlier keep the old wording.
            Dim AuthorizeSign As String

            ' SelectedIndex 0 and 1 map to their own texts. Any other index, including -1 with
            ' nothing selected, falls to "Both To Sign".
            If RadioGrpMode.SelectedIndex = 0 Then
                ' Example: with the first radio item picked, SelectedIndex is 0 and both AMLA rows
                ' written below store "Principal Applicant To Sign".
                AuthorizeSign = "Principal Applicant To Sign"
            ElseIf RadioGrpMode.SelectedIndex = 1 Then
                AuthorizeSign = "Either One To Sign"
            Else
                AuthorizeSign = "Both To Sign"
            End If

            'validate if got any null
            If dvpAmla.Validate Then
                ' Nothing is written unless validation passes and the user answers Yes; otherwise
                ' the form stays open untouched.
                If MessageBox.Show("Confirm Save Amla?", "Save",
                                   MessageBoxButtons.YesNo,
                                   MessageBoxIcon.Question) = Windows.Forms.DialogResult.Yes Then


                    '1.Save even if update
                    ''1.AMLA PRINCIPAL
                    DTSaveIndividual = CALSAVOTranService.GetAmlaPrincipalByFundCodeAndPrincipal(CmbFundCode.EditValue.ToString, TxtPrincipal.EditValue.ToString) 'always only one row returned when query FundCode and Principal concurrently
                    ' The lookup result decides between update and insert. With a row present, row
                    ' 0 is overwritten in place; with none, a new row is added to the same empty
                    ' table, so one call to UpdateAmlaPrincipal serves both cases.
                    If DTSaveIndividual.Rows.Count > 0 Then

                        'Edit existing amla principal (if no row is returned, a new row is added)
                        ''Save Amla Principal
                        ' The key column is written back with the same value used for the lookup,
                        ' so the row keeps its principal.
                        DTSaveIndividual(0).Principal = TxtPrincipal.EditValue.ToString
                        ' From here on most columns are read through EditValue.ToString. If a
                        ' control's EditValue is Nothing, that call throws NullReferenceException
                        ' and the handler takes over before UpdateAmlaPrincipal is reached, so
                        ' this row is not sent. Salutation, Tel, Mobile, Email, Risk and the
                        ' related name are read through Text instead, so they store what the
                        ' control displays.
                        DTSaveIndividual(0).PrincipalType = CmbClientType.EditValue.ToString
                        DTSaveIndividual(0).Salutation = CmbSalutation.Text
                        DTSaveIndividual(0).Surname = TxtSurname.EditValue.ToString
                        DTSaveIndividual(0).Firstname = TxtFirstname.EditValue.ToString
                        DTSaveIndividual(0).Othername = TxtOthername.EditValue.ToString
                        DTSaveIndividual(0).Gender = CmbGender.EditValue.ToString

                        ' Each "other" branch compares against a fixed item position: marital
                        ' status 2, race 3, nationality 2, source of income 5, occupation 10,
                        ' employer business details 2 and relationship 3. At that position the
                        ' free-text box is stored instead of the combo value, so reordering or
                        ' inserting combo items changes which choice is treated as "other".
                        If CmbMaritalStatus.SelectedIndex = 2 Then
                            ' Example: with marital status at index 2 and "Widowed" typed in
                            ' TxtOtherMaritalStatus, the row stores "Widowed". At index 0 the
                            ' combo's EditValue is stored, and the text box is ignored even if it
                            ' still holds earlier text.
                            DTSaveIndividual(0).MaritalStatus = TxtOtherMaritalStatus.EditValue.ToString
                        Else
                            DTSaveIndividual(0).MaritalStatus = CmbMaritalStatus.EditValue.ToString
                        End If

                        ' Only the free-text box is read at index 3. If "other" is picked and that
                        ' box's EditValue is Nothing, ToString throws and the save stops in the
                        ' handler before the row is sent.
                        If CmbRace.SelectedIndex = 3 Then
                            DTSaveIndividual(0).Race = TxtOtherRace.EditValue.ToString
                        Else
                            DTSaveIndividual(0).Race = CmbRace.EditValue.ToString
                        End If

                        ' The "other" nationality comes from CmbOtherNationality, a second combo
                        ' rather than a text box, so the stored value is that combo's EditValue.
                        If CMBNationality.SelectedIndex = 2 Then
                            DTSaveIndividual(0).Nationality = CmbOtherNationality.EditValue.ToString
                        Else
                            DTSaveIndividual(0).Nationality = CMBNationality.EditValue.ToString
                        End If

                        ' Stored as the text of EditValue.ToString, so the saved form follows that
                        ' object's ToString under the current culture rather than a fixed date
                        ' format.
                        DTSaveIndividual(0).DateOfBirth = dtDOB.EditValue.ToString
                        ' Religion and annual income have no "other" position, so the combo's
                        ' EditValue is stored as it is.
                        DTSaveIndividual(0).Religion = CmbReligion.EditValue.ToString
                        DTSaveIndividual(0).AnnualIncome = CmbAnnualIncome.EditValue.ToString

                        ' Index 5 is the "other" position for the principal's source of income.
                        ' The joint applicant's source-of-income combo in step 3 is checked at the
                        ' same position, so the two lists must stay aligned.
                        If cmbSourceIncome.SelectedIndex = 5 Then
                            DTSaveIndividual(0).SourceOfIncome = TxtOtherSourceOfIncome.EditValue.ToString
                        Else
                            DTSaveIndividual(0).SourceOfIncome = cmbSourceIncome.EditValue.ToString
                        End If

                        ' The same TxtICPassport box also fills the IC column of the address
                        ' record in step 2, so both tables receive the same identity text.
                        DTSaveIndividual(0).ICNumber = TxtICPassport.EditValue.ToString

                        ' Index 10 is the eleventh occupation item. Only at that position is
                        ' TxtOtherOccupation read; otherwise the combo's EditValue is stored.
                        If CmbOccupation.SelectedIndex = 10 Then
                            DTSaveIndividual(0).Occupation = TxtOtherOccupation.EditValue.ToString
                        Else
                            DTSaveIndividual(0).Occupation = CmbOccupation.EditValue.ToString
                        End If

                        ' Tel and Email are written again to the address record in step 2. Mobile
                        ' is kept only on this AMLA row.
                        DTSaveIndividual(0).Tel = TxtTel.Text
                        DTSaveIndividual(0).Mobile = TxtMobile.Text
                        DTSaveIndividual(0).Email = TxtEmail.Text

                        ' The residential address text is stored exactly as typed, including any
                        ' line breaks, because only the postcode lines apply Trim.
                        DTSaveIndividual(0).Address = TxtAddress.EditValue.ToString
                        ' Only postcodes are trimmed, so " 50450 " is stored as "50450", while
                        ' names, addresses and contact fields are stored as entered.
                        DTSaveIndividual(0).PostCode = Trim(TxtPostcode.EditValue.ToString)
                        ' In this update branch Country, State and City have no Nothing check, so
                        ' an empty State or City combo throws here. The insert branch below stores
                        ' "" for an empty State or City instead.
                        DTSaveIndividual(0).Country = CmbCountry.EditValue.ToString
                        DTSaveIndividual(0).State = CmbState.EditValue.ToString
                        DTSaveIndividual(0).City = CmbCity.EditValue.ToString
                        ' The mailing fields are read from their own controls. Nothing in this
                        ' method copies the residential address into them, so each set is stored
                        ' as entered.
                        DTSaveIndividual(0).MailingAddress = TxtMailingAddress.EditValue.ToString
                        DTSaveIndividual(0).MailingPostCode = Trim(TxtMailingPostcode.EditValue.ToString)
                        DTSaveIndividual(0).MailingCountry = CMBMailCountry.EditValue.ToString
                        DTSaveIndividual(0).MailingState = CmbMailState.EditValue.ToString
                        DTSaveIndividual(0).MailingCity = CmbMailCity.EditValue.ToString

                        ' An individual profile has no corporate data, so every corporate-only
                        ' column gets the fixed text "N/A".
                        DTSaveIndividual(0).ComRegNo = "N/A"
                        ' Every save rewrites these corporate-only columns with the same fixed
                        ' placeholders, so any value held there before is replaced on an update.
                        DTSaveIndividual(0).CorporateName = "N/A"
                        DTSaveIndividual(0).EntityType = "N/A"
                        DTSaveIndividual(0).NatureOfBusiness = "N/A"
                        DTSaveIndividual(0).Department = "N/A"
                        DTSaveIndividual(0).InceptionDate = "1-Jan-1990"
                        DTSaveIndividual(0).CorporateStatus = "N/A"
                        DTSaveIndividual(0).CorporateIncomeSource = "N/A"
                        ' IncomeTaxNumber is the only column in this block that comes from the
                        ' form. It is taken from Text, so an empty box stores whatever the control
                        ' displays rather than "N/A".
                        DTSaveIndividual(0).IncomeTaxNumber = TxtIncomeTaxNumber.Text
                        ' Both branches stamp the row with UtilityService.g_dtSysNow and the
                        ' current user's U_ID. Every save, including one with no changed field,
                        ' moves the last key-in date and user.
                        DTSaveIndividual(0).LastKeyInDate = FendarenServices.UtilityService.g_dtSysNow
                        DTSaveIndividual(0).LastKeyInBy = SecurityManager.CurrentUser.U_ID
                        ' Risk is taken from the combo's displayed Text, not its EditValue, so the
                        ' stored risk is the caption the user sees.
                        DTSaveIndividual(0).Risk = CmbRisk.Text
                        DTSaveIndividual(0).RelevantLegalName = "N/A"
                        ' Birth town and birth country come from combos without a Nothing check in
                        ' this branch. The insert branch guards BirthTown only.
                        DTSaveIndividual(0).BirthTown = CmbBirthTown.EditValue.ToString
                        DTSaveIndividual(0).BirthCountry = CmbBirthCountry.EditValue.ToString
                        DTSaveIndividual(0).EmployerName = TxtEmployerName.EditValue.ToString
                        DTSaveIndividual(0).EmployerNatureOfBusiness = TxtEmployerNatureOfBusiness.EditValue.ToString

                        ' Index 2 is the "other" position for employer business details; there
                        ' TxtOtherBusinessDetails replaces the combo value.
                        If CmbEmployerBusinessDetails.SelectedIndex = 2 Then
                            DTSaveIndividual(0).EmployerBusinessDetails = TxtOtherBusinessDetails.EditValue.ToString
                        Else
                            DTSaveIndividual(0).EmployerBusinessDetails = CmbEmployerBusinessDetails.EditValue.ToString
                        End If

                        ' The employer postcode is trimmed like the other postcodes. The employer
                        ' address and the following contact columns are stored untrimmed.
                        DTSaveIndividual(0).EmployerBusinessAddress = TxtEmployerAddress.EditValue.ToString
                        DTSaveIndividual(0).EmployerPostcode = Trim(TxtEmployerPostcode.EditValue.ToString)
                        DTSaveIndividual(0).EmployerCountry = CmbEmployerCountry.EditValue.ToString
                        DTSaveIndividual(0).EmployerState = CmbEmployerState.EditValue.ToString
                        DTSaveIndividual(0).EmployerCity = CmbEmployerCity.EditValue.ToString
                        DTSaveIndividual(0).EmployerDesignation = TxtEmployerDesignation.EditValue.ToString
                        DTSaveIndividual(0).EmployerContact = TxtEmployerContact.EditValue.ToString
                        ' EmployerYearEmployed is copied as text. No number, range or format check
                        ' happens here, so "2015" and "since 2015" are both stored as typed.
                        DTSaveIndividual(0).EmployerYearEmployed = TxtEmployerYearEmployed.EditValue.ToString
                        DTSaveIndividual(0).EmployerFax = TxtEmployerFax.EditValue.ToString
                        DTSaveIndividual(0).TaxDeclare = CmbTaxDeclare.EditValue.ToString
                        DTSaveIndividual(0).EstimatedNetWorth = CmbEstimatedNetWorth.EditValue.ToString
                        ' The same signing mode is written on the principal row and, when present,
                        ' on the joint applicant row.
                        DTSaveIndividual(0).AuthorizationToSign = AuthorizeSign

                        ' RelatedName and, outside the "other" position, RelatedRelationship come
                        ' from Text rather than EditValue, so an empty related-person section does
                        ' not throw at these lines.
                        DTSaveIndividual(0).RelatedName = TxtRelatedName.Text
                        If CmbRelatedRelationship.SelectedIndex = 3 Then
                            DTSaveIndividual(0).RelatedRelationship = TxtOtherRelation.EditValue.ToString
                        Else
                            DTSaveIndividual(0).RelatedRelationship = CmbRelatedRelationship.Text
                        End If

                        ' Rank tells the principal ("1") from the joint applicant ("2"); the
                        ' tagging step copies Rank from these rows.
                        DTSaveIndividual(0).Rank = "1"

                        ' The four contact-person columns belong to corporate profiles and are
                        ' always "N/A" for an individual.
                        DTSaveIndividual(0).ContactPerson1 = "N/A"
                        DTSaveIndividual(0).ContactPerson2 = "N/A"
                        DTSaveIndividual(0).DesignationCP1 = "N/A"
                        DTSaveIndividual(0).DesignationCP2 = "N/A"

                        DTSaveIndividual(0).CorporateEmail = "N/A"
                        DTSaveIndividual(0).CorporateTel = "N/A"


                        ' The confirmation box appears only after the service call returns; a
                        ' failure goes to the handler without it.
                        CALSAVOTranService.UpdateAmlaPrincipal(DTSaveIndividual)

                        ' This box appears as soon as step 1 returns. The address, joint
                        ' applicant, tagging, investment and tax-payer steps still run afterwards
                        ' and can fail after the user has seen it. The principal row then stays
                        ' saved while later records are not.
                        MessageBox.Show("Amla's Changes Saved.", "Saved",
                        MessageBoxButtons.OK,
                        MessageBoxIcon.Information)

                    Else

                        '' add new amla principal
                        ''NEW Save Amla Principal
                        Dim amlaprinNewRow As RS_CALSAVOTran.dsCALSAVOTran.aaDORDAVIOAmlaPrincipalCalsavoRow
                        ' The new row starts detached from the table and reaches the service only
                        ' after Rows.Add further down. Keep the assignments here in step with the
                        ' update branch above, since a column filled in only one branch is saved
                        ' only for existing or only for new profiles.
                        amlaprinNewRow = DTSaveIndividual.NewaaDORDAVIOAmlaPrincipalCalsavoRow

                        ' Principal is set from TxtPrincipal, the same value the lookup used. A
                        ' later save therefore finds this row and takes the update branch.
                        amlaprinNewRow.Principal = TxtPrincipal.EditValue.ToString
                        amlaprinNewRow.PrincipalType = CmbClientType.EditValue.ToString
                        amlaprinNewRow.Salutation = CmbSalutation.Text
                        ' Here a Nothing EditValue in the surname, first name or other name box
                        ' becomes "" instead of throwing. Example: a blank other-name box stores
                        ' Othername as "".
                        amlaprinNewRow.Surname = If(TxtSurname.EditValue Is Nothing, "", TxtSurname.EditValue.ToString)
                        amlaprinNewRow.Firstname = If(TxtFirstname.EditValue Is Nothing, "", TxtFirstname.EditValue.ToString)
                        amlaprinNewRow.Othername = If(TxtOthername.EditValue Is Nothing, "", TxtOthername.EditValue.ToString)
                        ' Gender and the columns that follow have no Nothing check, so an empty
                        ' gender combo still throws here, as in the update branch.
                        amlaprinNewRow.Gender = CmbGender.EditValue.ToString

                        ' Same fixed item positions as in the update branch.
                        If CmbMaritalStatus.SelectedIndex = 2 Then
                            amlaprinNewRow.MaritalStatus = TxtOtherMaritalStatus.EditValue.ToString
                        Else
                            amlaprinNewRow.MaritalStatus = CmbMaritalStatus.EditValue.ToString
                        End If

                        If CmbRace.SelectedIndex = 3 Then
                            amlaprinNewRow.Race = TxtOtherRace.EditValue.ToString
                        Else
                            amlaprinNewRow.Race = CmbRace.EditValue.ToString
                        End If

                        If CMBNationality.SelectedIndex = 2 Then
                            amlaprinNewRow.Nationality = CmbOtherNationality.EditValue.ToString
                        Else
                            amlaprinNewRow.Nationality = CMBNationality.EditValue.ToString
                        End If

                        ' Example: if dtDOB holds a DateTime, the en-US culture turns 15 March
                        ' 1980 into "3/15/1980 12:00:00 AM", while another culture produces a
                        ' different string.
                        amlaprinNewRow.DateOfBirth = dtDOB.EditValue.ToString
                        amlaprinNewRow.Religion = CmbReligion.EditValue.ToString
                        amlaprinNewRow.AnnualIncome = CmbAnnualIncome.EditValue.ToString

                        If cmbSourceIncome.SelectedIndex = 5 Then
                            amlaprinNewRow.SourceOfIncome = TxtOtherSourceOfIncome.EditValue.ToString
                        Else
                            amlaprinNewRow.SourceOfIncome = cmbSourceIncome.EditValue.ToString
                        End If

                        amlaprinNewRow.ICNumber = TxtICPassport.EditValue.ToString

                        If CmbOccupation.SelectedIndex = 10 Then
                            amlaprinNewRow.Occupation = TxtOtherOccupation.EditValue.ToString
                        Else
                            amlaprinNewRow.Occupation = CmbOccupation.EditValue.ToString
                        End If


                        amlaprinNewRow.Tel = TxtTel.Text
                        amlaprinNewRow.Mobile = TxtMobile.Text
                        amlaprinNewRow.Email = TxtEmail.Text

                        amlaprinNewRow.Address = TxtAddress.EditValue.ToString
                        amlaprinNewRow.PostCode = Trim(TxtPostcode.EditValue.ToString)
                        amlaprinNewRow.Country = CmbCountry.EditValue.ToString
                        ' State and City are guarded here, so a country with no state or city
                        ' picked still saves, storing "" in those columns.
                        amlaprinNewRow.State = If(CmbState.EditValue Is Nothing, "", CmbState.EditValue.ToString)
                        amlaprinNewRow.City = If(CmbCity.EditValue Is Nothing, "", CmbCity.EditValue.ToString)
                        ' MailingAddress is guarded, but the mailing postcode, country, state and
                        ' city below are not, so those controls still need a value on a first
                        ' save.
                        amlaprinNewRow.MailingAddress = If(TxtMailingAddress.EditValue Is Nothing, "", TxtMailingAddress.EditValue.ToString)
                        amlaprinNewRow.MailingPostCode = Trim(TxtMailingPostcode.EditValue.ToString)
                        amlaprinNewRow.MailingCountry = CMBMailCountry.EditValue.ToString
                        amlaprinNewRow.MailingState = CmbMailState.EditValue.ToString
                        amlaprinNewRow.MailingCity = CmbMailCity.EditValue.ToString

                        amlaprinNewRow.ComRegNo = "N/A"
                        amlaprinNewRow.CorporateName = "N/A"
                        amlaprinNewRow.EntityType = "N/A"
                        amlaprinNewRow.NatureOfBusiness = "N/A"
                        amlaprinNewRow.Department = "N/A"
                        amlaprinNewRow.InceptionDate = "1-jan-1900"
                        amlaprinNewRow.CorporateStatus = "N/A"
                        amlaprinNewRow.CorporateIncomeSource = "N/A"
                        amlaprinNewRow.IncomeTaxNumber = TxtIncomeTaxNumber.Text
                        ' The key-in date and user are stamped on the new row exactly as on an
                        ' updated one.
                        amlaprinNewRow.LastKeyInDate = FendarenServices.UtilityService.g_dtSysNow
                        amlaprinNewRow.LastKeyInBy = SecurityManager.CurrentUser.U_ID
                        amlaprinNewRow.Risk = CmbRisk.Text
                        amlaprinNewRow.RelevantLegalName = "N/A"
                        ' BirthTown is the only birth or employer column guarded against Nothing
                        ' in this branch.
                        amlaprinNewRow.BirthTown = If(CmbBirthTown.EditValue Is Nothing, "", CmbBirthTown.EditValue.ToString)
                        amlaprinNewRow.BirthCountry = CmbBirthCountry.EditValue.ToString
                        amlaprinNewRow.EmployerName = TxtEmployerName.EditValue.ToString
                        amlaprinNewRow.EmployerNatureOfBusiness = TxtEmployerNatureOfBusiness.EditValue.ToString

                        If CmbEmployerBusinessDetails.SelectedIndex = 2 Then
                            amlaprinNewRow.EmployerBusinessDetails = TxtOtherBusinessDetails.EditValue.ToString
                        Else
                            amlaprinNewRow.EmployerBusinessDetails = CmbEmployerBusinessDetails.EditValue.ToString
                        End If

                        amlaprinNewRow.EmployerBusinessAddress = TxtEmployerAddress.EditValue.ToString
                        amlaprinNewRow.EmployerPostcode = Trim(TxtEmployerPostcode.EditValue.ToString)
                        amlaprinNewRow.EmployerCountry = CmbEmployerCountry.EditValue.ToString
                        amlaprinNewRow.EmployerState = CmbEmployerState.EditValue.ToString
                        amlaprinNewRow.EmployerCity = CmbEmployerCity.EditValue.ToString
                        amlaprinNewRow.EmployerDesignation = TxtEmployerDesignation.EditValue.ToString
                        amlaprinNewRow.EmployerYearEmployed = TxtEmployerYearEmployed.EditValue.ToString
                        amlaprinNewRow.EmployerContact = TxtEmployerContact.EditValue.ToString
                        amlaprinNewRow.EmployerFax = TxtEmployerFax.EditValue.ToString
                        amlaprinNewRow.TaxDeclare = CmbTaxDeclare.EditValue.ToString
                        amlaprinNewRow.EstimatedNetWorth = CmbEstimatedNetWorth.EditValue.ToString
                        ' The signing mode is computed once at the top of the method, so this
                        ' matches what the update branch would have written.
                        amlaprinNewRow.AuthorizationToSign = AuthorizeSign

                        amlaprinNewRow.RelatedName = TxtRelatedName.Text
                        If CmbRelatedRelationship.SelectedIndex = 3 Then
                            amlaprinNewRow.RelatedRelationship = TxtOtherRelation.EditValue.ToString
                        Else
                            amlaprinNewRow.RelatedRelationship = CmbRelatedRelationship.Text
                        End If

                        amlaprinNewRow.Rank = "1"

                        amlaprinNewRow.ContactPerson1 = "N/A"
                        amlaprinNewRow.ContactPerson2 = "N/A"
                        amlaprinNewRow.DesignationCP1 = "N/A"
                        amlaprinNewRow.DesignationCP2 = "N/A"

                        amlaprinNewRow.CorporateTel = "N/A"
                        amlaprinNewRow.CorporateEmail = "N/A"
                        ' This helper runs only for new rows, after all the assignments above and
                        ' before Rows.Add. The update branch makes no such call, so whatever it
                        ' sets reaches newly added profiles only.
                        FillColumnsTheWizardDoesNotAsk(amlaprinNewRow)
                        ' Rows.Add marks the row as added; without it the table sent to the
                        ' service holds no row.
                        DTSaveIndividual.Rows.Add(amlaprinNewRow)

                        ' The table sent here holds only the new row, which was added to the empty
                        ' lookup result.
                        CALSAVOTranService.UpdateAmlaPrincipal(DTSaveIndividual)

                        ' As in the update branch, this message is shown before steps 2 to 7 run.
                        MessageBox.Show("New AMLA Added.", "Added",
                                    MessageBoxButtons.OK,
                                    MessageBoxIcon.Information)


                    End If

                    ''2.ADDRESS Principal
                    DTAddress = CALSAVOTranService.GetAddressByFundCodeAndPrincipal(CmbFundCode.EditValue.ToString, TxtPrincipal.EditValue.ToString) ' always only one row returned when query FundCode and Principal concurrently
                    ' The address record uses the same fund and principal key as the AMLA row and
                    ' follows the same update-or-insert pattern.
                    If DTAddress.Rows.Count > 0 Then
                        'Save Address
                        DTAddress(0).qFundCode = CmbFundCode.EditValue.ToString
                        ' The key columns, fund code and principal, are rewritten with the same
                        ' values used for the lookup, so the address row keeps its key.
                        DTAddress(0).Principal = TxtPrincipal.EditValue.ToString
                        ' Only the first name is used as the contact person; surname and other
                        ' names are not included.
                        DTAddress(0).ContactPerson = TxtFirstname.EditValue.ToString
                        ' The address columns read the same principal controls as the AMLA row.
                        ' After a full save the two records hold the same address, so a change to
                        ' one set of assignments should be made in the other.
                        DTAddress(0).Address = TxtAddress.EditValue.ToString
                        DTAddress(0).PostCode = Trim(TxtPostcode.EditValue.ToString)
                        DTAddress(0).Country = CmbCountry.EditValue.ToString
                        DTAddress(0).State = CmbState.EditValue.ToString
                        DTAddress(0).City = CmbCity.EditValue.ToString
                        DTAddress(0).MailingAddress = TxtMailingAddress.EditValue.ToString
                        DTAddress(0).MailingPostCode = Trim(TxtMailingPostcode.EditValue.ToString)
                        DTAddress(0).MailingCountry = CMBMailCountry.EditValue.ToString
                        DTAddress(0).MailingCity = CmbMailCity.EditValue.ToString
                        DTAddress(0).MailingState = CmbMailState.EditValue.ToString
                        ' Email and Tel come from Text, as on the AMLA row, so both records carry
                        ' the same contact values.
                        DTAddress(0).Email = TxtEmail.Text
                        DTAddress(0).Website = "N/A"
                        DTAddress(0).Tel = TxtTel.Text
                        ' Fax and the hidden name and address columns are cleared on every update,
                        ' replacing whatever was stored.
                        DTAddress(0).Fax = ""
                        ' IC is read without a Nothing check. An empty IC box stops the save here,
                        ' after the AMLA row has already been sent.
                        DTAddress(0).IC = TxtICPassport.EditValue.ToString
                        ' KWSPCode is guarded only in this update branch. In the insert branch
                        ' below it is read directly, so an empty KWSP box stops a first-time
                        ' address insert.
                        DTAddress(0).KWSPCode = If(TxtKwspCode.EditValue Is Nothing, "", TxtKwspCode.EditValue.ToString)
                        DTAddress(0).HiddenName1 = ""
                        DTAddress(0).HiddenName2 = ""
                        DTAddress(0).HiddenAdd1 = ""
                        DTAddress(0).HiddenAdd2 = ""
                        DTAddress(0).HiddenAdd3 = ""

                        ' UpdateAddress receives the table whose only row was changed in place
                        ' above.
                        CALSAVOTranService.UpdateAddress(DTAddress)
                    Else
                        ''NEWInsert address
                        Dim NewAddressRow As RS_CALSAVOTran.dsCALSAVOTran.aaDORDAVIOAddressCalsavoRow
                        ' The new address row is created from DTAddress, the table the lookup
                        ' returned with no rows, and stays detached until Rows.Add.
                        NewAddressRow = DTAddress.NewaaDORDAVIOAddressCalsavoRow

                        NewAddressRow.qFundCode = CmbFundCode.EditValue.ToString
                        NewAddressRow.Principal = TxtPrincipal.EditValue.ToString
                        ' As in the update branch, only the principal's first name becomes the
                        ' contact person.
                        NewAddressRow.ContactPerson = TxtFirstname.EditValue.ToString
                        NewAddressRow.Address = TxtAddress.EditValue.ToString
                        NewAddressRow.PostCode = Trim(TxtPostcode.EditValue.ToString)
                        NewAddressRow.Country = CmbCountry.EditValue.ToString
                        NewAddressRow.State = CmbState.EditValue.ToString
                        NewAddressRow.City = CmbCity.EditValue.ToString
                        NewAddressRow.MailingAddress = TxtMailingAddress.EditValue.ToString
                        NewAddressRow.MailingPostCode = Trim(TxtMailingPostcode.EditValue.ToString)
                        NewAddressRow.MailingCountry = CMBMailCountry.EditValue.ToString
                        NewAddressRow.MailingState = CmbMailState.EditValue.ToString
                        NewAddressRow.MailingCity = CmbMailCity.EditValue.ToString
                        NewAddressRow.Email = TxtEmail.Text
                        NewAddressRow.Website = ""
                        NewAddressRow.Tel = TxtTel.Text
                        NewAddressRow.Fax = ""
                        NewAddressRow.IC = TxtICPassport.EditValue.ToString
                        NewAddressRow.KWSPCode = TxtKwspCode.EditValue.ToString
                        NewAddressRow.HiddenName1 = ""
                        NewAddressRow.HiddenName2 = ""
                        NewAddressRow.HiddenAdd1 = ""
                        NewAddressRow.HiddenAdd2 = ""
                        NewAddressRow.HiddenAdd3 = ""
                        ' Rows.Add is needed before UpdateAddress; otherwise the table sent holds
                        ' no row.
                        DTAddress.Rows.Add(NewAddressRow)

                        CALSAVOTranService.UpdateAddress(DTAddress)
                    End If

                    ''3.AMLA JOINTAPPLICANT
                    If TxtJointApplicantPrincipal.Text <> Nothing Then

                        ' The joint applicant is stored as its own AMLA principal row under the
                        ' same fund code, found by its own principal code.
                        DTSaveJointApplicant = CALSAVOTranService.GetAmlaPrincipalByFundCodeAndPrincipal(CmbFundCode.EditValue.ToString, TxtJointApplicantPrincipal.EditValue.ToString)
                        ' This step runs only when the joint principal box has text. VB compares a
                        ' string with Nothing as if with "", so an empty box skips steps 3 and 4.
                        If DTSaveJointApplicant.Rows.Count > 0 Then

                            DTSaveJointApplicant(0).Principal = TxtJointApplicantPrincipal.EditValue.ToString
                            ' The joint row takes the principal's client type; there is no
                            ' separate type for the joint applicant.
                            DTSaveJointApplicant(0).PrincipalType = CmbClientType.EditValue.ToString
                            ' The joint salutation is read through EditValue, while the
                            ' principal's is read through Text, so an empty joint salutation combo
                            ' throws here.
                            DTSaveJointApplicant(0).Salutation = CmbJointApplicantSalutation.EditValue.ToString
                            DTSaveJointApplicant(0).Surname = TxtJointApplicantSurname.EditValue.ToString
                            DTSaveJointApplicant(0).Firstname = TxtJointApplicantFirstname.EditValue.ToString
                            DTSaveJointApplicant(0).Othername = TxtJointApplicantOthername.EditValue.ToString
                            DTSaveJointApplicant(0).Gender = CmbJointApplicantGender.EditValue.ToString

                            ' The joint profile records fewer details. Marital status, race,
                            ' nationality, religion, employer and risk columns get fixed
                            ' placeholders instead of form values.
                            DTSaveJointApplicant(0).MaritalStatus = "N/A"

                            DTSaveJointApplicant(0).Race = "N/A"

                            DTSaveJointApplicant(0).Nationality = "N/A"

                            ' The joint date of birth is also turned into text by ToString and
                            ' follows the current culture, like the principal's.
                            DTSaveJointApplicant(0).DateOfBirth = dtJointApplicantDOB.EditValue.ToString

                            DTSaveJointApplicant(0).Religion = "N/A"
                            DTSaveJointApplicant(0).AnnualIncome = CmbJointApplicantAnnualIncome.EditValue.ToString

                            ' Index 5 is the joint applicant's "other" source of income, the same
                            ' position as for the principal.
                            If CmbJointApplicantSourceOfIncome.SelectedIndex = 5 Then
                                DTSaveJointApplicant(0).SourceOfIncome = TxtOtherJASourceOfIncome.EditValue.ToString
                            Else
                                DTSaveJointApplicant(0).SourceOfIncome = CmbJointApplicantSourceOfIncome.EditValue.ToString
                            End If

                            DTSaveJointApplicant(0).ICNumber = TxtJointApplicantICPassport.EditValue.ToString
                            ' The joint occupation comes straight from a text box, with no combo
                            ' and no "other" position.
                            DTSaveJointApplicant(0).Occupation = TxtJointApplicantOccupation.EditValue.ToString
                            ' One contact box supplies both Tel and Mobile for the joint
                            ' applicant.
                            DTSaveJointApplicant(0).Tel = TxtJointApplicantContact.EditValue.ToString
                            DTSaveJointApplicant(0).Mobile = TxtJointApplicantContact.EditValue.ToString
                            DTSaveJointApplicant(0).Email = TxtJointApplicantEmail.EditValue.ToString

                            ' The joint applicant's addresses come from the joint controls only,
                            ' so they can differ from the principal's and are never copied from
                            ' them.
                            DTSaveJointApplicant(0).Address = TxtJointApplicantAddress.EditValue.ToString
                            DTSaveJointApplicant(0).PostCode = Trim(TxtJointApplicantPostcode.EditValue.ToString)
                            DTSaveJointApplicant(0).Country = CmbJointApplicantCountry.EditValue.ToString
                            DTSaveJointApplicant(0).State = CmbJointApplicantState.EditValue.ToString
                            DTSaveJointApplicant(0).City = CmbJointApplicantCity.EditValue.ToString
                            DTSaveJointApplicant(0).MailingAddress = TxtJointApplicantMailAddress.EditValue.ToString
                            DTSaveJointApplicant(0).MailingPostCode = Trim(TxtJointApplicantMailPostcode.EditValue.ToString)
                            DTSaveJointApplicant(0).MailingCountry = CmbJointApplicantMailCountry.EditValue.ToString
                            DTSaveJointApplicant(0).MailingState = CmbJointApplicantMailState.EditValue.ToString
                            DTSaveJointApplicant(0).MailingCity = CmbJointApplicantMailCity.EditValue.ToString

                            ' The corporate placeholders match the principal row's, so both rows
                            ' of one save carry the same fixed values.
                            DTSaveJointApplicant(0).ComRegNo = "N/A"
                            DTSaveJointApplicant(0).CorporateName = "N/A"
                            DTSaveJointApplicant(0).EntityType = "N/A"
                            DTSaveJointApplicant(0).NatureOfBusiness = "N/A"
                            DTSaveJointApplicant(0).Department = "N/A"
                            DTSaveJointApplicant(0).InceptionDate = "1-Jan-1990"
                            DTSaveJointApplicant(0).CorporateStatus = "N/A"
                            DTSaveJointApplicant(0).CorporateIncomeSource = "N/A"
                            ' Unlike the principal row, the joint row always stores "N/A" as its
                            ' income tax number.
                            DTSaveJointApplicant(0).IncomeTaxNumber = "N/A"
                            DTSaveJointApplicant(0).LastKeyInDate = FendarenServices.UtilityService.g_dtSysNow
                            DTSaveJointApplicant(0).LastKeyInBy = SecurityManager.CurrentUser.U_ID
                            DTSaveJointApplicant(0).Risk = "N/A"
                            DTSaveJointApplicant(0).RelevantLegalName = "N/A"
                            DTSaveJointApplicant(0).BirthTown = "N/A"
                            DTSaveJointApplicant(0).BirthCountry = "N"
                            DTSaveJointApplicant(0).EmployerName = "N/A"
                            DTSaveJointApplicant(0).EmployerNatureOfBusiness = "N/A"
                            DTSaveJointApplicant(0).EmployerBusinessDetails = "N/A"
                            DTSaveJointApplicant(0).EmployerBusinessAddress = "N/A"
                            DTSaveJointApplicant(0).EmployerPostcode = "N/A"
                            DTSaveJointApplicant(0).EmployerCountry = "N"
                            DTSaveJointApplicant(0).EmployerState = "N/A"
                            DTSaveJointApplicant(0).EmployerCity = "N/A"
                            DTSaveJointApplicant(0).EmployerDesignation = "N/A"
                            DTSaveJointApplicant(0).EmployerContact = "N/A"
                            DTSaveJointApplicant(0).EmployerYearEmployed = "N/A"
                            DTSaveJointApplicant(0).EmployerFax = "N/A"
                            ' Unlike the other skipped details, the tax declaration comes from the
                            ' joint applicant's own combo.
                            DTSaveJointApplicant(0).TaxDeclare = CmbTaxDeclareJointApplicant.EditValue.ToString
                            DTSaveJointApplicant(0).EstimatedNetWorth = "N/A"
                            DTSaveJointApplicant(0).AuthorizationToSign = AuthorizeSign
                            DTSaveJointApplicant(0).RelatedName = "N/A"
                            ' RelatedRelationship comes from a joint text box, while RelatedName
                            ' is fixed at "N/A", so only the relationship is kept for the joint
                            ' applicant.
                            DTSaveJointApplicant(0).RelatedRelationship = TxtJointApplicantRelation.EditValue.ToString
                            DTSaveJointApplicant(0).Rank = "2"
                            DTSaveJointApplicant(0).ContactPerson1 = "N/A"
                            DTSaveJointApplicant(0).ContactPerson2 = "N/A"
                            DTSaveJointApplicant(0).DesignationCP1 = "N/A"
                            DTSaveJointApplicant(0).DesignationCP2 = "N/A"
                            DTSaveJointApplicant(0).CorporateEmail = "N/A"
                            DTSaveJointApplicant(0).CorporateTel = "N/A"
                            ' This is a separate service call after the principal's AMLA and
                            ' address writes. If it throws, those earlier writes stay in place and
                            ' steps 4 to 7 do not run.
                            CALSAVOTranService.UpdateAmlaPrincipal(DTSaveJointApplicant)

                        Else
                            '' NEW AMLA JOINT APPLICANT
                            Dim amlaJointNewRow As RS_CALSAVOTran.dsCALSAVOTran.aaDORDAVIOAmlaPrincipalCalsavoRow
                            ' The new joint row is built from the empty table returned by the
                            ' joint lookup, the same way as the principal's new row.
                            amlaJointNewRow = DTSaveJointApplicant.NewaaDORDAVIOAmlaPrincipalCalsavoRow

                            amlaJointNewRow.Principal = TxtJointApplicantPrincipal.EditValue.ToString
                            amlaJointNewRow.PrincipalType = CmbClientType.EditValue.ToString
                            amlaJointNewRow.Salutation = CmbJointApplicantSalutation.EditValue.ToString
                            amlaJointNewRow.Surname = TxtJointApplicantSurname.EditValue.ToString
                            amlaJointNewRow.Firstname = TxtJointApplicantFirstname.EditValue.ToString
                            amlaJointNewRow.Othername = TxtJointApplicantOthername.EditValue.ToString
                            amlaJointNewRow.Gender = CmbJointApplicantGender.EditValue.ToString

                            amlaJointNewRow.MaritalStatus = "N/A"

                            amlaJointNewRow.Race = "N/A"

                            amlaJointNewRow.Nationality = "N/A"

                            ' As on the update branch, the joint date of birth is stored as
                            ' ToString text.
                            amlaJointNewRow.DateOfBirth = dtJointApplicantDOB.EditValue.ToString

                            amlaJointNewRow.Religion = "N/A"
                            amlaJointNewRow.AnnualIncome = CmbJointApplicantAnnualIncome.EditValue.ToString

                            If CmbJointApplicantSourceOfIncome.SelectedIndex = 5 Then
                                amlaJointNewRow.SourceOfIncome = TxtOtherJASourceOfIncome.EditValue.ToString
                            Else
                                amlaJointNewRow.SourceOfIncome = CmbJointApplicantSourceOfIncome.EditValue.ToString
                            End If
                            amlaJointNewRow.ICNumber = TxtJointApplicantICPassport.EditValue.ToString
                            amlaJointNewRow.Occupation = TxtJointApplicantOccupation.EditValue.ToString
                            ' The single joint contact box again feeds both Tel and Mobile on a
                            ' new row.
                            amlaJointNewRow.Tel = TxtJointApplicantContact.EditValue.ToString
                            amlaJointNewRow.Mobile = TxtJointApplicantContact.EditValue.ToString
                            amlaJointNewRow.Email = TxtJointApplicantEmail.EditValue.ToString

                            amlaJointNewRow.Address = TxtJointApplicantAddress.EditValue.ToString
                            amlaJointNewRow.PostCode = Trim(TxtJointApplicantPostcode.EditValue.ToString)
                            amlaJointNewRow.Country = CmbJointApplicantCountry.EditValue.ToString
                            amlaJointNewRow.State = CmbJointApplicantState.EditValue.ToString
                            amlaJointNewRow.City = CmbJointApplicantCity.EditValue.ToString
                            amlaJointNewRow.MailingAddress = TxtJointApplicantMailAddress.EditValue.ToString
                            amlaJointNewRow.MailingPostCode = Trim(TxtJointApplicantMailPostcode.EditValue.ToString)
                            amlaJointNewRow.MailingCountry = CmbJointApplicantMailCountry.EditValue.ToString
                            amlaJointNewRow.MailingState = CmbJointApplicantMailState.EditValue.ToString
                            amlaJointNewRow.MailingCity = CmbJointApplicantMailCity.EditValue.ToString

                            amlaJointNewRow.ComRegNo = "N/A"
                            amlaJointNewRow.CorporateName = "N/A"
                            amlaJointNewRow.EntityType = "N/A"
                            amlaJointNewRow.NatureOfBusiness = "N/A"
                            amlaJointNewRow.Department = "N/A"
                            amlaJointNewRow.InceptionDate = "1-jan-1900"
                            amlaJointNewRow.CorporateStatus = "N/A"
                            amlaJointNewRow.CorporateIncomeSource = "N/A"
                            amlaJointNewRow.IncomeTaxNumber = "N/A"
                            amlaJointNewRow.LastKeyInDate = FendarenServices.UtilityService.g_dtSysNow
                            amlaJointNewRow.LastKeyInBy = SecurityManager.CurrentUser.U_ID
                            amlaJointNewRow.Risk = "N/A"
                            amlaJointNewRow.RelevantLegalName = "N/A"
                            amlaJointNewRow.BirthTown = "N/A"
                            amlaJointNewRow.BirthCountry = "N"
                            amlaJointNewRow.EmployerName = "N/A"
                            amlaJointNewRow.EmployerNatureOfBusiness = "N/A"
                            amlaJointNewRow.EmployerBusinessDetails = "N/A"
                            amlaJointNewRow.EmployerBusinessAddress = "N/A"
                            amlaJointNewRow.EmployerPostcode = "N/A"
                            amlaJointNewRow.EmployerCountry = "N"
                            amlaJointNewRow.EmployerState = "N/A"
                            amlaJointNewRow.EmployerCity = "N/A"
                            amlaJointNewRow.EmployerDesignation = "N/A"
                            amlaJointNewRow.EmployerYearEmployed = "N/A"
                            amlaJointNewRow.EmployerContact = "N/A"
                            amlaJointNewRow.EmployerFax = "N/A"
                            amlaJointNewRow.TaxDeclare = CmbTaxDeclareJointApplicant.EditValue.ToString
                            amlaJointNewRow.EstimatedNetWorth = "N/A"
                            amlaJointNewRow.AuthorizationToSign = AuthorizeSign
                            amlaJointNewRow.RelatedName = "N/A"
                            amlaJointNewRow.RelatedRelationship = TxtJointApplicantRelation.EditValue.ToString
                            amlaJointNewRow.Rank = "2"
                            amlaJointNewRow.ContactPerson1 = "N/A"
                            amlaJointNewRow.ContactPerson2 = "N/A"
                            amlaJointNewRow.DesignationCP1 = "N/A"
                            amlaJointNewRow.DesignationCP2 = "N/A"
                            amlaJointNewRow.CorporateTel = "N/A"
                            amlaJointNewRow.CorporateEmail = "N/A"

                            ' The same helper is called for new joint rows, after all assignments
                            ' and before Rows.Add.
                            FillColumnsTheWizardDoesNotAsk(amlaJointNewRow)
                            DTSaveJointApplicant.Rows.Add(amlaJointNewRow)
                            ' This call sends only the new joint row.
                            CALSAVOTranService.UpdateAmlaPrincipal(DTSaveJointApplicant)

                        End If

                        ''4.ADDRESS JOINTAPPLICANT
                        DTAddressJointApplicant = CALSAVOTranService.GetAddressByFundCodeAndPrincipal(CmbFundCode.EditValue.ToString, TxtJointApplicantPrincipal.EditValue.ToString)
                        ' The joint address lookup uses the joint principal code under the same
                        ' fund code and follows the same update-or-insert pattern as step 2.
                        If DTAddressJointApplicant.Rows.Count > 0 Then

                            DTAddressJointApplicant(0).qFundCode = CmbFundCode.EditValue.ToString
                            DTAddressJointApplicant(0).Principal = TxtJointApplicantPrincipal.EditValue.ToString
                            ' The contact person is again the first name alone, here the joint
                            ' applicant's.
                            DTAddressJointApplicant(0).ContactPerson = TxtJointApplicantFirstname.EditValue.ToString
                            DTAddressJointApplicant(0).Address = TxtJointApplicantAddress.EditValue.ToString
                            DTAddressJointApplicant(0).PostCode = Trim(TxtJointApplicantPostcode.EditValue.ToString)
                            DTAddressJointApplicant(0).Country = CmbJointApplicantCountry.EditValue.ToString
                            DTAddressJointApplicant(0).State = CmbJointApplicantState.EditValue.ToString
                            DTAddressJointApplicant(0).City = CmbJointApplicantCity.EditValue.ToString
                            DTAddressJointApplicant(0).MailingAddress = TxtJointApplicantMailAddress.EditValue.ToString
                            DTAddressJointApplicant(0).MailingPostCode = Trim(TxtJointApplicantMailPostcode.EditValue.ToString)
                            DTAddressJointApplicant(0).MailingCountry = CmbJointApplicantMailCountry.EditValue.ToString
                            DTAddressJointApplicant(0).MailingCity = CmbJointApplicantMailCity.EditValue.ToString
                            DTAddressJointApplicant(0).MailingState = CmbJointApplicantMailState.EditValue.ToString
                            DTAddressJointApplicant(0).Email = TxtJointApplicantEmail.EditValue.ToString
                            DTAddressJointApplicant(0).Website = "N/A"
                            ' Tel on the address record reuses the joint contact box, which
                            ' already filled both Tel and Mobile on the joint AMLA row.
                            DTAddressJointApplicant(0).Tel = TxtJointApplicantContact.EditValue.ToString
                            DTAddressJointApplicant(0).Fax = ""
                            DTAddressJointApplicant(0).IC = TxtJointApplicantICPassport.EditValue.ToString
                            ' KWSPCode is always "" for the joint applicant, on both branches.
                            DTAddressJointApplicant(0).KWSPCode = ""
                            DTAddressJointApplicant(0).HiddenName1 = ""
                            DTAddressJointApplicant(0).HiddenName2 = ""
                            DTAddressJointApplicant(0).HiddenAdd1 = ""
                            DTAddressJointApplicant(0).HiddenAdd2 = ""
                            DTAddressJointApplicant(0).HiddenAdd3 = ""

                            ' Sends the joint address row changed in place above.
                            CALSAVOTranService.UpdateAddress(DTAddressJointApplicant)
                        Else
                            Dim AddressJointNewRow As RS_CALSAVOTran.dsCALSAVOTran.aaDORDAVIOAddressCalsavoRow
                            AddressJointNewRow = DTAddressJointApplicant.NewaaDORDAVIOAddressCalsavoRow

                            AddressJointNewRow.qFundCode = CmbFundCode.EditValue.ToString
                            AddressJointNewRow.Principal = TxtJointApplicantPrincipal.EditValue.ToString
                            AddressJointNewRow.ContactPerson = TxtJointApplicantFirstname.EditValue.ToString
                            AddressJointNewRow.Address = TxtJointApplicantAddress.EditValue.ToString
                            AddressJointNewRow.PostCode = Trim(TxtJointApplicantPostcode.EditValue.ToString)
                            AddressJointNewRow.Country = CmbJointApplicantCountry.EditValue.ToString
                            AddressJointNewRow.State = CmbJointApplicantState.EditValue.ToString
                            AddressJointNewRow.City = CmbJointApplicantCity.EditValue.ToString
                            AddressJointNewRow.MailingAddress = TxtJointApplicantMailAddress.EditValue.ToString
                            AddressJointNewRow.MailingPostCode = Trim(TxtJointApplicantMailPostcode.EditValue.ToString)
                            AddressJointNewRow.MailingCountry = CmbJointApplicantMailCountry.EditValue.ToString
                            AddressJointNewRow.MailingState = CmbJointApplicantMailState.EditValue.ToString
                            AddressJointNewRow.MailingCity = CmbJointApplicantMailCity.EditValue.ToString
                            AddressJointNewRow.Email = TxtJointApplicantEmail.EditValue.ToString
                            AddressJointNewRow.Website = ""
                            AddressJointNewRow.Tel = TxtJointApplicantContact.EditValue.ToString
                            AddressJointNewRow.Fax = ""
                            AddressJointNewRow.IC = TxtJointApplicantICPassport.EditValue.ToString
                            AddressJointNewRow.KWSPCode = ""
                            AddressJointNewRow.HiddenName1 = ""
                            AddressJointNewRow.HiddenName2 = ""
                            AddressJointNewRow.HiddenAdd1 = ""
                            AddressJointNewRow.HiddenAdd2 = ""
                            AddressJointNewRow.HiddenAdd3 = ""
                            DTAddressJointApplicant.Rows.Add(AddressJointNewRow)

                            ' Sends the table whose single row is the new joint address.
                            CALSAVOTranService.UpdateAddress(DTAddressJointApplicant)

                        End If

                    End If


                    ''5.TAGGING
                    DTTagging = CALSAVOTranService.GetAmlaPrincipalByFundCodeAndPrincipal(m_Code, TxtPrincipal.EditValue.ToString)
                    ' The lookup reads back the principal's AMLA row written in step 1, so the
                    ' tagging row's Principal and Rank come from stored data. It is keyed on
                    ' m_Code, not on the fund combo value used by steps 1 to 4.
                    If DTTagging.Rows.Count > 0 Then

                        For i As Integer = 0 To DTTagging.Rows.Count - 1
                            ' The existence check uses the same m_Code and control person "N/A"
                            ' that a new tagging row receives below.
                            DTCheckTagging = CALSAVOTranService.GetAmlaTaggingByFundCodeAndPrincipalAndControlPerson(m_Code, DTTagging(0).Principal.ToString, "N/A")
                            ' A tagging row with control person "N/A" is added only when none
                            ' exists yet for this fund and principal, so saving the same profile
                            ' again does not create a second one.
                            If DTCheckTagging.Rows.Count <= 0 Then
                                Dim aaaaamlataggingsdfrow As RS_CALSAVOTran.dsCALSAVOTran.aaDORDAVIOAmlaTaggingCalsavoRow
                                aaaaamlataggingsdfrow = DTAmlaTagging.NewaaDORDAVIOAmlaTaggingCalsavoRow
                                aaaaamlataggingsdfrow.qFundCode = m_Code
                                aaaaamlataggingsdfrow.Principal = DTTagging(i).Principal.ToString
                                ' ControlPerson must stay equal to the "N/A" used in the existence
                                ' check above. If the two differ, the check never finds the row,
                                ' and every save adds another tagging row.
                                aaaaamlataggingsdfrow.ControlPerson = "N/A"
                                aaaaamlataggingsdfrow.Rank = DTTagging(i).Rank.ToString
                                ' A tagging row created here starts with BeneficialFlag 0 and
                                ' relationship "N/A".
                                aaaaamlataggingsdfrow.BeneficialFlag = 0
                                aaaaamlataggingsdfrow.Relationship = "N/A"
                                DTAmlaTagging.Rows.Add(aaaaamlataggingsdfrow)
                                ' UpdateAmlaTagging is sent the whole DTAmlaTagging table, which
                                ' is a form-level table rather than a local one, right after this
                                ' row is added.
                                CALSAVOTranService.UpdateAmlaTagging(DTAmlaTagging)
                            End If
                        Next
                    End If

                    ''TAGGING JOINTAPPLICANT
                    ''Joint Applicant
                    Dim dtJoint As New RS_CALSAVOTran.dsCALSAVOTran.aaDORDAVIOAmlaPrincipalCalsavoDataTable()
                    ' Runs only when a joint applicant was entered, matching the check before the
                    ' joint AMLA step, so the row looked up here is the one written above.
                    If TxtJointApplicantPrincipal.Text <> "" Then
                        ' The joint tagging lookup is keyed on m_Code and the joint principal
                        ' code, so it finds the joint AMLA row saved in step 3.
                        dtJoint = CALSAVOTranService.GetAmlaPrincipalByFundCodeAndPrincipal(m_Code, TxtJointApplicantPrincipal.EditValue.ToString)
                        If dtJoint.Rows.Count > 0 Then
                            For i As Integer = 0 To dtJoint.Rows.Count - 1
                                Dim AmlaTaggingJoint As New RS_CALSAVOTran.dsCALSAVOTran.aaDORDAVIOAmlaTaggingCalsavoDataTable()
                                AmlaTaggingJoint = CALSAVOTranService.GetAmlaTaggingByFundCodeAndPrincipalAndControlPerson(m_Code, dtJoint(0).Principal.ToString, "N/A")
                                ' As for the principal, a tagging row is added only when the fund
                                ' and joint principal have none yet.
                                If AmlaTaggingJoint.Rows.Count <= 0 Then
                                    Dim AmlaTaggingJointNewRow As RS_CALSAVOTran.dsCALSAVOTran.aaDORDAVIOAmlaTaggingCalsavoRow
                                    ' Joint tagging rows go into DTAmlaTaggingJoint, a separate
                                    ' form-level table from the principal's DTAmlaTagging.
                                    AmlaTaggingJointNewRow = DTAmlaTaggingJoint.NewaaDORDAVIOAmlaTaggingCalsavoRow
                                    AmlaTaggingJointNewRow.qFundCode = m_Code
                                    AmlaTaggingJointNewRow.Principal = dtJoint(i).Principal.ToString
                                    AmlaTaggingJointNewRow.ControlPerson = "N/A"
                                    ' Rank is copied from the joint AMLA row, which step 3 sets to
                                    ' "2", so the principal's and joint applicant's tagging rows
                                    ' differ by rank.
                                    AmlaTaggingJointNewRow.Rank = dtJoint(i).Rank.ToString
                                    AmlaTaggingJointNewRow.BeneficialFlag = 0
                                    AmlaTaggingJointNewRow.Relationship = "N/A"
                                    DTAmlaTaggingJoint.Rows.Add(AmlaTaggingJointNewRow)
                                    ' As for the principal, the whole joint tagging table is sent
                                    ' right after the row is added.
                                    CALSAVOTranService.UpdateAmlaTagging(DTAmlaTaggingJoint)
                                End If
                            Next
                        End If
                    End If

                    ''6.AMLA INVESTMENT CRITERIA
                    Dim AmlaInvest As String

                    ' Index 0 maps to "Discretionary" and 1 to "Non-Discretionary".
                    If RadioGroup2.SelectedIndex = 0 Then
                        ' The mandate is stored as this text, not as the radio index.
                        AmlaInvest = "Discretionary"
                    ElseIf RadioGroup2.SelectedIndex = 1 Then
                        AmlaInvest = "Non-Discretionary"
                    End If


                    'Returns the latest row only.
                    'For update only, if change data at UI, current' latest row object will change, save that object.
                    DTSaveInvestment = CALSAVOTranService.GetAmlaInvestmentCriteriaByFundCode(CmbFundCode.EditValue.ToString)

                    ' The investment lookup is keyed by fund code only, with no principal. The
                    ' principal and the joint applicant therefore share one investment record per
                    ' fund.
                    If DTSaveInvestment.Rows.Count > 0 Then

                        DTSaveInvestment(0).qFundCode = CmbFundCode.EditValue.ToString
                        DTSaveInvestment(0).InvestmentMandate = AmlaInvest
                        ' The amount is copied from Text without parsing, so "10,000" is stored as
                        ' typed and no numeric check happens here.
                        DTSaveInvestment(0).InvestmentAmount = TxtInitialInvesmentAmt.Text
                        ' Each ticked asset class is stored as 1 and each unticked one as 0, in
                        ' both branches.
                        If ChkCash.Checked = True Then
                            DTSaveInvestment(0).CashInvestment = 1
                        Else : DTSaveInvestment(0).CashInvestment = 0
                        End If
                        If ChkBond.Checked = True Then
                            DTSaveInvestment(0).BondInvestment = 1
                        Else : DTSaveInvestment(0).BondInvestment = 0
                        End If

                        If ChkStock.Checked = True Then
                            DTSaveInvestment(0).StockInvestment = 1
                        Else : DTSaveInvestment(0).StockInvestment = 0
                        End If

                        If ChkUnitTrust.Checked = True Then
                            DTSaveInvestment(0).UnitTrustInvestment = 1
                        Else : DTSaveInvestment(0).UnitTrustInvestment = 0
                        End If

                        If ChkForeignSec.Checked = True Then
                            DTSaveInvestment(0).ForeignSecInvestment = 1
                        Else : DTSaveInvestment(0).ForeignSecInvestment = 0
                        End If

                        If ChkEthicalFund.Checked = True Then
                            DTSaveInvestment(0).EthicalFundInvestment = 1
                        Else : DTSaveInvestment(0).EthicalFundInvestment = 0
                        End If

                        If ChkSyariahStock.Checked = True Then
                            DTSaveInvestment(0).SyariahStockInvestment = 1
                        Else : DTSaveInvestment(0).SyariahStockInvestment = 0
                        End If

                        If ChkIPO.Checked = True Then
                            DTSaveInvestment(0).IPOInvestment = 1
                        Else : DTSaveInvestment(0).IPOInvestment = 0
                        End If

                        ' The free-text "others" value is kept only while its box is ticked;
                        ' unticking it stores "N/A" and drops the typed text.
                        If ChkOthers.Checked = True Then
                            DTSaveInvestment(0).OthersInvestment = TxtOthersInvestment.Text
                        Else : DTSaveInvestment(0).OthersInvestment = "N/A"
                        End If

                        ' Sends the latest investment row after it is changed in place.
                        CALSAVOTranService.UpdateAmlaInvestmentCriteria(DTSaveInvestment)


                    Else

                        '"New Amla Investment Criteria"
                        Dim InvestInvestmentNewRow As RS_CALSAVOTran.dsCALSAVOTran.aaDORDAVIOAmlaInvestmentCriteriaCalsavoRow
                        ' A new investment row is built only when the fund has none yet; its
                        ' columns follow the update branch.
                        InvestInvestmentNewRow = DTSaveInvestment.NewaaDORDAVIOAmlaInvestmentCriteriaCalsavoRow
                        InvestInvestmentNewRow.qFundCode = CmbFundCode.EditValue.ToString
                        InvestInvestmentNewRow.InvestmentMandate = AmlaInvest
                        InvestInvestmentNewRow.InvestmentAmount = TxtInitialInvesmentAmt.Text
                        If ChkCash.Checked = True Then
                            InvestInvestmentNewRow.CashInvestment = 1
                        Else : InvestInvestmentNewRow.CashInvestment = 0
                        End If

                        If ChkBond.Checked = True Then
                            InvestInvestmentNewRow.BondInvestment = 1
                        Else : InvestInvestmentNewRow.BondInvestment = 0
                        End If

                        If ChkStock.Checked = True Then
                            InvestInvestmentNewRow.StockInvestment = 1
                        Else : InvestInvestmentNewRow.StockInvestment = 0
                        End If

                        If ChkUnitTrust.Checked = True Then
                            InvestInvestmentNewRow.UnitTrustInvestment = 1
                        Else : InvestInvestmentNewRow.UnitTrustInvestment = 0
                        End If

                        If ChkForeignSec.Checked = True Then
                            InvestInvestmentNewRow.ForeignSecInvestment = 1
                        Else : InvestInvestmentNewRow.ForeignSecInvestment = 0
                        End If

                        If ChkEthicalFund.Checked = True Then
                            InvestInvestmentNewRow.EthicalFundInvestment = 1
                        Else : InvestInvestmentNewRow.EthicalFundInvestment = 0
                        End If

                        If ChkSyariahStock.Checked = True Then
                            InvestInvestmentNewRow.SyariahStockInvestment = 1
                        Else : InvestInvestmentNewRow.SyariahStockInvestment = 0
                        End If

                        If ChkIPO.Checked = True Then
                            InvestInvestmentNewRow.IPOInvestment = 1
                        Else : InvestInvestmentNewRow.IPOInvestment = 0
                        End If

                        If ChkOthers.Checked = True Then
                            InvestInvestmentNewRow.OthersInvestment = TxtOthersInvestment.Text
                        Else : InvestInvestmentNewRow.OthersInvestment = "N/A"
                        End If
                        ' The row must be added before the call, or the service receives an empty
                        ' table.
                        DTSaveInvestment.Rows.Add(InvestInvestmentNewRow)
                        CALSAVOTranService.UpdateAmlaInvestmentCriteria(DTSaveInvestment)

                    End If




                    ''7.AMLA TAX PAYER
                    ''Save Amla Tax Payer of the principal
                    If GridControl1.Enabled = True Then
                        ' The principal's tax-payer table is sent only while GridControl1 is
                        ' enabled. When it is disabled, whatever DTIndividualTax holds is not
                        ' written by this method.
                        CALSAVOTranService.UpdateAmlaTaxPayer(DTIndividualTax)
                    End If

                    ''Save Amla Tax Payer of the joint applicant
                    If GridControl3.Enabled = True Then
                        ' The joint applicant's tax-payer table is sent only while GridControl3 is
                        ' enabled, independently of the principal's grid.
                        CALSAVOTranService.UpdateAmlaTaxPayer(DTJointTax)
                    End If


                    ' The window closes only after every step above has returned; any exception
                    ' before this leaves it open with the entered data.
                    Me.Close()
                End If
            End If

            ' This line is reached on every path that throws nothing, so True does not tell
            ' whether anything was written.
            SaveIndividual = True
        Catch ex As Exception
            ' HandleException applies the "PresentationPolicy" configuration and returns True when
            ' that policy asks for a rethrow; Throw then rethrows the original exception with its
            ' stack. Otherwise the exception is absorbed, the window stays open and the function
            ' returns the False set at the top.
            If ExceptionPolicy.HandleException(ex, "PresentationPolicy") Then Throw
        End Try
    End Function

#End Region


End Class
