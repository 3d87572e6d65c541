' Fills the fund principal form from stored records for the fund code in m_Code and manages the
' principal's tax-residency grid. LoadIndividual fetches the principal rows for the fund and sends
' rank 1 rows to the main applicant fields and rank 2 rows to the joint applicant fields. For each
' of these rows it also fetches the address and tax rows by Principal, then it loads the fund's
' investment criteria. The grid on GridControl1 is bound to the DTIndividualTax field, which
' LoadIndividualTax and LoadDataToGridIndividual also use. LoadDataToGridIndividual builds its
' blank row from TxtPrincipal, so TxtPrincipal must be filled before a row is added. The Insert
' and Delete keys on GridView1 add or remove tax rows, and every method here except the Delete
' handler routes its exceptions through the PresentationPolicy exception policy.
Imports DevExpress.XtraEditors
Imports System.Data.SqlClient
Imports FendarenCommonLib.Common
Imports DevExpress.XtraGrid.Views
Imports CrystalDecisions.Shared
Imports CrystalDecisions.CrystalReports.Engine
Imports Microsoft.Practices.EnterpriseLibrary.ExceptionHandling
Imports System.Data
Imports PelnoVik
Imports PelnoVik.RS_CALSAVOTran.dsCALSAVOTran
Imports DevExpress.XtraGrid.Columns
Imports DevExpress.XtraGrid.Views.Grid
Imports DevExpress.XtraGrid

Imports DevExpress.XtraGrid.Views.Base

Imports DevExpress.XtraEditors.Controls
Imports System.ComponentModel
Imports PelnoVik.Ref_AUM
Imports System.Transactions
Imports PelnoVik.RS_CALSAVOTran
Imports PelnoVik.RS_BankTran.dsBankTran
Imports DevExpress.XtraBars
Imports DevExpress.XtraPivotGrid
Imports DevExpress.XtraPivotGrid.Localization
Imports DevExpress.XtraCharts
Imports DevExpress.XtraCharts.Wizard

Partial Public Class FormFundPrincipal
    Inherits DevExpress.XtraEditors.XtraForm

    ''' <summary>
    ''' Loads every saved part of the form for m_Code: applicant details, addresses, tax rows and
    ''' investment criteria. With an empty m_Code nothing is read and the controls keep whatever
    ''' they held.
    ''' </summary>
    Private Sub LoadIndividual()
        Try
            If m_Code <> "" Then

                ' One row per person on the fund. Rank decides which group of controls a row
                ' fills, and rows with other ranks are skipped.
                DTIndividual = FendarenServices.CALSAVOTranService.GetAmlaPrincipalByFundCode(m_Code)

                If DTIndividual.Rows.Count > 0 Then
                    ' Holds the signing-mode index for the current row. It is recomputed for each
                    ' row and only written to RadioGrpMode inside the rank 1 and rank 2 branches.
                    Dim cmbIndex As Integer

                    For i = 0 To DTIndividual.Rows.Count - 1

                        ' Maps the stored signing text to a RadioGrpMode index. For example,
                        ' "Either One To Sign" gives 1, and any text other than the two listed
                        ' gives 2.
                        If DTIndividual(i).AuthorizationToSign.ToString = "Principal Applicant To Sign" Then
                            cmbIndex = 0
                        ElseIf DTIndividual(i).AuthorizationToSign.ToString = "Either One To Sign" Then
                            cmbIndex = 1
                        Else
                            cmbIndex = 2
                        End If

                        ' Each row overwrites the joint-applicant switch, so the last row decides
                        ' it. With rows [main, joint with Principal "P2"], row 0 turns it off and
                        ' row 1 turns it back on. A single-row fund always ends with it off.
                        If i = 0 Then
                            CheckEditJointApplicant.Checked = False
                            GroupControlJointApplicant.Enabled = False
                            GroupControlJointApplicantTax.Enabled = False
                        ElseIf i <> 0 And DTIndividual(i).Principal.ToString = Nothing Then
                            CheckEditJointApplicant.Checked = False
                            GroupControlJointApplicant.Enabled = False
                            GroupControlJointApplicantTax.Enabled = False
                        ElseIf i <> 0 And DTIndividual(i).Principal.ToString <> Nothing Then
                            CheckEditJointApplicant.Checked = True
                            GroupControlJointApplicant.Enabled = True
                            GroupControlJointApplicantTax.Enabled = True
                        End If


                        ' Rank text is compared with the number 1 through VB's implicit
                        ' conversion, so a Rank of "1" takes the main applicant branch.
                        If DTIndividual(i).Rank.ToString() = 1 Then
                            TxtPrincipal.EditValue = DTIndividual(i).Principal.ToString
                            ' The principal key is locked once loaded, because the address and tax
                            ' lookups below are keyed on it.
                            TxtPrincipal.Enabled = False
                            CmbSalutation.EditValue = DTIndividual(i).Salutation.ToString
                            TxtSurname.EditValue = DTIndividual(i).Surname.ToString
                            TxtFirstname.EditValue = DTIndividual(i).Firstname.ToString
                            TxtOthername.EditValue = DTIndividual(i).Othername.ToString
                            CmbGender.EditValue = DTIndividual(i).Gender.ToString
                            ' Same pattern as the race, occupation, income and relationship fields
                            ' below. A value on the fixed list goes straight into the combo and
                            ' greys out the matching "other" box. Any other text sets the combo to
                            ' "Others" and is kept verbatim in the text box, so "Widowed" shows as
                            ' "Others" plus "Widowed".
                            If DTIndividual(i).MaritalStatus.ToString = "Single" Or DTIndividual(i).MaritalStatus.ToString = "Married" Then
                                CmbMaritalStatus.EditValue = DTIndividual(i).MaritalStatus.ToString
                                TxtOtherMaritalStatus.Enabled = False
                                TxtOtherMaritalStatus.BackColor = Color.LightGray
                            Else
                                CmbMaritalStatus.EditValue = "Others"
                                TxtOtherMaritalStatus.EditValue = DTIndividual(i).MaritalStatus.ToString
                            End If
                            dtDOB.EditValue = DTIndividual(i).DateOfBirth
                            TxtICPassport.EditValue = DTIndividual(i).ICNumber.ToString


                            If DTIndividual(i).Race.ToString = "Malay" Or DTIndividual(i).Race.ToString = "Chinese" Or DTIndividual(i).Race.ToString = "Indian" Then
                                cmbRace.EditValue = DTIndividual(i).Race.ToString

                                TxtOtherRace.Enabled = False
                                TxtOtherRace.BackColor = Color.LightGray
                            Else
                                cmbRace.EditValue = "Others"
                                TxtOtherRace.EditValue = DTIndividual(i).Race.ToString
                            End If

                            ' The three listed nationality texts must match exactly, including the
                            ' "Malaysia"/"Malaysian" spelling, or the value falls to "Non
                            ' Malaysian".
                            If DTIndividual(i).Nationality.ToString = "Malaysia, Bumiputera" Or DTIndividual(i).Nationality.ToString = "Malaysian, Non Bumiputera" Or DTIndividual(i).Nationality.ToString = "Others(US Citizen/Resident/Permanent Resident/Green Card Holder)" Then
                                cmbNationality.EditValue = DTIndividual(i).Nationality.ToString
                                cmbOtherNationality.Enabled = False
                                cmbOtherNationality.BackColor = Color.LightGray
                            Else
                                ' A nationality outside the list is passed to cmbOtherNationality
                                ' through SetMyValue rather than EditValue.
                                cmbNationality.EditValue = "Non Malaysian"
                                cmbOtherNationality.SetMyValue(DTIndividual(i).Nationality.ToString)
                            End If

                            cmbBirthCountry.SetMyValue(DTIndividual(i).BirthCountry.ToString)
                            cmbBirthTown.SetMyValue(DTIndividual(i).BirthTown.ToString)
                            CmbReligion.EditValue = DTIndividual(i).Religion.ToString

                            ' The occupation text must match one of these ten strings exactly,
                            ' including case and spacing. Otherwise it is shown as "Others" with
                            ' the raw text in TxtOtherOccupation.
                            If DTIndividual(i).Occupation.ToString = "Student" Or DTIndividual(i).Occupation.ToString = "Clerical" Or DTIndividual(i).Occupation.ToString = "Executive" Or DTIndividual(i).Occupation.ToString = "Managerial" Or DTIndividual(i).Occupation.ToString = "Sr Management" Or DTIndividual(i).Occupation.ToString = "Director" Or DTIndividual(i).Occupation.ToString = "Businessman" Or DTIndividual(i).Occupation.ToString = "Housewife" Or DTIndividual(i).Occupation.ToString = "Pensioner" Or DTIndividual(i).Occupation.ToString = "Professional(Dr/Lawyers/Engineer)" Then
                                CmbOccupation.EditValue = DTIndividual(i).Occupation.ToString
                                TxtOtherOccupation.Enabled = False
                                TxtOtherOccupation.BackColor = Color.LightGray
                            Else
                                CmbOccupation.EditValue = "Others"
                                TxtOtherOccupation.EditValue = DTIndividual(i).Occupation.ToString
                            End If

                            If DTIndividual(i).SourceOfIncome.ToString = "Business" Or DTIndividual(i).SourceOfIncome.ToString = "Investment" Or DTIndividual(i).SourceOfIncome.ToString = "Employment" Or DTIndividual(i).SourceOfIncome.ToString = "Savings" Or DTIndividual(i).SourceOfIncome.ToString = "Inheritance" Then
                                cmbSourceIncome.EditValue = DTIndividual(i).SourceOfIncome.ToString
                                TxtOtherSourceOfIncome.Enabled = False
                                TxtOtherSourceOfIncome.BackColor = Color.LightGray
                            Else
                                cmbSourceIncome.EditValue = "Others"
                                TxtOtherSourceOfIncome.EditValue = DTIndividual(i).SourceOfIncome.ToString
                            End If


                            CmbAnnualIncome.EditValue = DTIndividual(i).AnnualIncome.ToString

                            TxtTel.EditValue = DTIndividual(i).Tel.ToString
                            TxtMobile.EditValue = DTIndividual(i).Mobile.ToString
                            TxtIncomeTaxNumber.EditValue = DTIndividual(i).IncomeTaxNumber.ToString
                            CMBRisk.EditValue = DTIndividual(i).Risk.ToString
                            CMBEstimatedNetWorth.EditValue = DTIndividual(i).EstimatedNetWorth.ToString
                            txtEmail.EditValue = DTIndividual(i).Email.ToString
                            txtRelatedName.EditValue = DTIndividual(i).RelatedName.ToString
                            ' Unlike the other "Others" branches, the relationship branch also
                            ' re-enables its text box and sets its background to white.
                            If DTIndividual(i).RelatedRelationship.ToString = "Spouse" Or DTIndividual(i).RelatedRelationship.ToString = "Parent" Or DTIndividual(i).RelatedRelationship.ToString = "Friend" Then
                                CmbRelatedRelationship.EditValue = DTIndividual(i).RelatedRelationship.ToString
                                TxtOtherRelation.Enabled = False
                                TxtOtherRelation.BackColor = Color.LightGray
                            Else
                                CmbRelatedRelationship.EditValue = "Others"
                                TxtOtherRelation.EditValue = DTIndividual(i).RelatedRelationship.ToString
                                TxtOtherRelation.Enabled = True
                                TxtOtherRelation.BackColor = Color.White
                            End If

                            ' The address lookup is keyed on the fund code plus this row's
                            ' Principal, and only row 0 of the result is read. If the lookup
                            ' returns no rows, reading row 0 throws and the exception goes to the
                            ' policy handler at the end.
                            Dim DTAddressCALSAVO As New aaDORDAVIOAddressCalsavoDataTable
                            DTAddressCALSAVO = FendarenServices.CALSAVOTranService.GetAddressByFundCodeAndPrincipal(m_Code, DTIndividual(i).Principal.ToString)
                            TxtMailingAddress.EditValue = DTAddressCALSAVO(0).MailingAddress.ToString
                            TxtMailingPostcode.EditValue = DTAddressCALSAVO(0).MailingPostCode.ToString
                            CMBMailCountry.SetMyValue(DTAddressCALSAVO(0).MailingCountry.ToString)
                            CmbMailState.SetMyValue(DTAddressCALSAVO(0).MailingState.ToString)
                            CmbMailCity.SetMyValue(DTAddressCALSAVO(0).MailingCity.ToString)

                            ' KWSPCode comes from the address table, not from the principal row,
                            ' even though it sits among the applicant's own fields.
                            TxtKwspCode.EditValue = DTAddressCALSAVO(0).KWSPCode.ToString
                            TxtAddress.EditValue = DTAddressCALSAVO(0).Address.ToString
                            TxtPostcode.EditValue = DTAddressCALSAVO(0).PostCode.ToString
                            cmbCountry.SetMyValue(DTAddressCALSAVO(0).Country.ToString)
                            CmbState.SetMyValue(DTAddressCALSAVO(0).State.ToString)
                            CMBCity.SetMyValue(DTAddressCALSAVO(0).City.ToString)
                            ' TaxDeclare is read from the principal row again after the address
                            ' fields, and it also decides below whether the tax grid can be
                            ' edited.
                            CmbTaxDeclare.EditValue = DTIndividual(i).TaxDeclare.ToString
                            TxtEmployerName.EditValue = DTIndividual(i).EmployerName.ToString
                            TxtEmployerNatureOfBusiness.EditValue = DTIndividual(i).EmployerNatureOfBusiness.ToString
                            If DTIndividual(i).EmployerBusinessDetails.ToString = "Public" Or DTIndividual(i).EmployerBusinessDetails.ToString = "Private" Then
                                CmbEmployerBusinessDetails.EditValue = DTIndividual(i).EmployerBusinessDetails.ToString
                                TxtOtherBusinessDetails.Enabled = False
                                TxtOtherBusinessDetails.BackColor = Color.LightGray
                            Else
                                CmbEmployerBusinessDetails.EditValue = "Others"
                                TxtOtherBusinessDetails.EditValue = DTIndividual(i).EmployerBusinessDetails.ToString
                            End If
                            TxtEmployerAddress.EditValue = DTIndividual(i).EmployerBusinessAddress.ToString
                            TxtEmployerPostcode.EditValue = DTIndividual(i).EmployerPostcode.ToString
                            CmbEmployerCountry.SetMyValue(DTIndividual(i).EmployerCountry.ToString)
                            CMbEmployerState.SetMyValue(DTIndividual(i).EmployerState.ToString)
                            CMbEmployerCity.SetMyValue(DTIndividual(i).EmployerCity.ToString)
                            TxtEmployerDesignation.EditValue = DTIndividual(i).EmployerDesignation.ToString
                            TxtEmployerYearEmployed.EditValue = DTIndividual(i).EmployerYearEmployed.ToString
                            TxtEmployerContact.EditValue = DTIndividual(i).EmployerContact.ToString
                            TxtEmployerFax.EditValue = DTIndividual(i).EmployerFax.ToString

                            ' The tax grid is editable only when the declaration says the person
                            ' has tax residency with other countries. With any other declaration
                            ' the grid stays bound but is disabled.
                            If DTIndividual(i).TaxDeclare = "Tax resident of Malaysia and have tax residency with other countries" Or DTIndividual(i).TaxDeclare = "Not tax resident of Malaysia and have tax residency with other countries" Then
                                GridControl1.Enabled = True
                            Else
                                GridControl1.Enabled = False
                            End If

                            ' A non-empty RelatedName selects index 0, and an empty one selects
                            ' index 1. For example, "Ahmad" gives 0 and "" gives 1.
                            If DTIndividual(i).RelatedName <> "" Then
                                RadioGroup1.SelectedIndex = 0
                            Else
                                RadioGroup1.SelectedIndex = 1
                            End If
                            ' The signing mode computed at the top of this iteration is applied
                            ' here. A later rank 2 row sets it again from its own text.
                            RadioGrpMode.SelectedIndex = cmbIndex

                            ' Tax rows are fetched by Principal alone, without the fund code, and
                            ' the DTIndividualTax field is replaced by this result.
                            DTIndividualTax = FendarenServices.CALSAVOTranService.GetAmlaTaxPayerByPrincipal(DTIndividual(i).Principal.ToString)

                            ' When no tax rows are stored, a placeholder tax row is added so
                            ' the user has a row to fill in. That row's Principal comes from
                            ' TxtPrincipal, which was already set above.
                            If DTIndividualTax.Rows.Count > 0 Then
                                GridControl1.DataSource = DTIndividualTax
                                GridView1.BestFitColumns()
                                GridControl1.Focus()
                            Else
                                GridControl1.DataSource = DTIndividualTax
                                GridView1.BestFitColumns()
                                LoadDataToGridIndividual()
                            End If

                        ElseIf DTIndividual(i).Rank.ToString() = 2 Then

                            ' The joint applicant gets a smaller set of fields than the main
                            ' applicant. Relationship and occupation go into plain text boxes
                            ' without the "Others" mapping.
                            TxtJointApplicantPrincipal.EditValue = DTIndividual(i).Principal.ToString
                            TxtJointApplicantPrincipal.Enabled = False
                            CmbJointApplicantSalutation.EditValue = DTIndividual(i).Salutation.ToString
                            TxtJointApplicantSurname.EditValue = DTIndividual(i).Surname.ToString
                            TxtJointApplicantFirstname.EditValue = DTIndividual(i).Firstname.ToString
                            TxtJointApplicantOthername.EditValue = DTIndividual(i).Othername.ToString
                            TxtJointApplicantICPassport.EditValue = DTIndividual(i).ICNumber.ToString
                            dtJointApplicantDOB.EditValue = DTIndividual(i).DateOfBirth
                            CmbJointApplicantGender.EditValue = DTIndividual(i).Gender.ToString
                            TxtJointApplicantRelation.EditValue = DTIndividual(i).RelatedRelationship.ToString
                            TxtJointApplicantOccupation.EditValue = DTIndividual(i).Occupation.ToString
                            TxtJointApplicantEmail.EditValue = DTIndividual(i).Email.ToString
                            TxtJointApplicantContact.EditValue = DTIndividual(i).Tel.ToString

                            CmbJointApplicantAnnualIncome.EditValue = DTIndividual(i).AnnualIncome.ToString

                            ' Same fixed list and "Others" mapping as the main applicant's source
                            ' of income, but it feeds the joint applicant's controls.
                            If DTIndividual(i).SourceOfIncome.ToString = "Business" Or DTIndividual(i).SourceOfIncome.ToString = "Investment" Or DTIndividual(i).SourceOfIncome.ToString = "Employment" Or DTIndividual(i).SourceOfIncome.ToString = "Savings" Or DTIndividual(i).SourceOfIncome.ToString = "Inheritance" Then
                                cmbJointApplicantSourceOfIncome.EditValue = DTIndividual(i).SourceOfIncome.ToString
                                TxtOtherJASourceOfIncome.Enabled = False
                                TxtOtherJASourceOfIncome.BackColor = Color.LightGray
                            Else
                                cmbJointApplicantSourceOfIncome.EditValue = "Others"
                                TxtOtherJASourceOfIncome.EditValue = DTIndividual(i).SourceOfIncome.ToString
                            End If


                            ' Same lookup as for the main applicant, but keyed on the joint
                            ' applicant's Principal. It likewise expects at least one returned
                            ' row.
                            Dim DTAddressCALSAVO As New aaDORDAVIOAddressCalsavoDataTable
                            DTAddressCALSAVO = FendarenServices.CALSAVOTranService.GetAddressByFundCodeAndPrincipal(m_Code, DTIndividual(i).Principal.ToString)
                            TxtJointApplicantMailAddress.EditValue = DTAddressCALSAVO(0).MailingAddress.ToString
                            TxtJointApplicantMailPostcode.EditValue = DTAddressCALSAVO(0).MailingPostCode.ToString
                            cmbJointApplicantMailCountry.SetMyValue(DTAddressCALSAVO(0).MailingCountry.ToString)
                            CmbJointApplicantMailState.SetMyValue(DTAddressCALSAVO(0).MailingState.ToString)
                            CmbJointApplicantMailCity.SetMyValue(DTAddressCALSAVO(0).MailingCity.ToString)
                            TxtJointApplicantAddress.EditValue = DTAddressCALSAVO(0).Address.ToString
                            TxtJointApplicantPostcode.EditValue = DTAddressCALSAVO(0).PostCode.ToString
                            CmbJointApplicantCountry.SetMyValue(DTAddressCALSAVO(0).Country.ToString)
                            CmbJointApplicantState.SetMyValue(DTAddressCALSAVO(0).State.ToString)
                            CmbJointApplicantCity.SetMyValue(DTAddressCALSAVO(0).City.ToString)
                            CmbTaxDeclareJointApplicant.EditValue = DTIndividual(i).TaxDeclare.ToString
                            ' The same two declaration texts decide whether GridControl3, the
                            ' joint applicant's tax grid, is editable.
                            If DTIndividual(i).TaxDeclare = "Tax resident of Malaysia and have tax residency with other countries" Or DTIndividual(i).TaxDeclare = "Not tax resident of Malaysia and have tax residency with other countries" Then
                                GridControl3.Enabled = True
                            Else
                                GridControl3.Enabled = False
                            End If

                            RadioGrpMode.SelectedIndex = cmbIndex

                            ' The DTJointTax field is replaced with this Principal's tax rows
                            ' before it is bound to GridControl3.
                            DTJointTax = FendarenServices.CALSAVOTranService.GetAmlaTaxPayerByPrincipal(DTIndividual(i).Principal.ToString)
                            ' The choice depends on whether the joint row's Principal text is
                            ' non-empty, not on how many tax rows came back. Only an empty
                            ' Principal leads to the LoadDataToGridJoint call after binding.
                            If DTIndividual(i).Principal.ToString <> "" Then
                                GridControl3.DataSource = DTJointTax
                                GridView3.BestFitColumns()
                                GridControl3.Focus()
                            Else
                                GridControl3.DataSource = DTJointTax
                                GridView3.BestFitColumns()
                                LoadDataToGridJoint()
                            End If

                        End If
                    Next
                End If

                ' Investment criteria are read whenever m_Code is non-empty, even when no
                ' principal rows were found. Only row 0 is used.
                DTInvestmentCriteria = FendarenServices.CALSAVOTranService.GetAmlaInvestmentCriteriaByFundCode(m_Code)

                If DTInvestmentCriteria.Rows.Count > 0 Then
                    ' Any mandate text other than "Discretionary" selects index 1.
                    If DTInvestmentCriteria(0).InvestmentMandate = "Discretionary" Then
                        RadioGroup2.SelectedIndex = 0
                    Else
                        RadioGroup2.SelectedIndex = 1
                    End If

                    ' The amount is shown as its ToString text, so it is not reformatted here.
                    TxtInitialInvesmentAmt.EditValue = DTInvestmentCriteria(0).InvestmentAmount.ToString

                    ' "N/A" marks that there is no other investment. Any other text ticks
                    ' ChkOthers and shows the text in a yellow, editable box.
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

                    ' Each asset-class flag is compared with 1. Any other stored value, such as 0,
                    ' leaves its check box unticked.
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
            ' HandleException applies the named policy and returns True when that policy asks for
            ' the exception to be rethrown. Throw then rethrows it with its original stack trace.
            If ExceptionPolicy.HandleException(ex, "PresentationPolicy") Then
                Throw
            End If
        End Try
    End Sub

    ''' <summary>
    ''' Rebinds GridControl1 to whatever DTIndividualTax currently holds, and appends a blank row
    ''' when that table is empty. DTIndividualTax must already be set, or reading Rows.Count throws
    ''' into the policy handler.
    ''' </summary>
    Private Sub LoadIndividualTax()
        Try
            If DTIndividualTax.Rows.Count > 0 Then
                GridControl1.DataSource = DTIndividualTax
                GridView1.BestFitColumns()
                GridControl1.Focus()
            Else
                ' The empty table is bound before LoadDataToGridIndividual runs, because that
                ' method reads the grid's DataSource to get the table it adds to.
                GridControl1.DataSource = DTIndividualTax
                GridView1.BestFitColumns()
                LoadDataToGridIndividual()
            End If
        Catch ex As Exception
            If ExceptionPolicy.HandleException(ex, "PresentationPolicy") Then
                Throw
            End If
        End Try
    End Sub

    ''' <summary>
    ''' Appends one blank tax-residency row for the current principal. The grid must
    ''' already be bound to the principal's tax table, because the row is built from whatever
    ''' DataSource currently holds.
    ''' </summary>
    Private Sub LoadDataToGridIndividual()
        Try
            ' The field is reset to the object the grid is bound to, so the new row lands in the
            ' same table the grid displays.
            DTIndividualTax = GridControl1.DataSource

            Dim dRow As DataRow
            dRow = DTIndividualTax.NewRow

            ' TxtPrincipal must hold a value. If it is Nothing, ToString throws and the policy
            ' handler decides what happens.
            dRow("Principal") = TxtPrincipal.EditValue.ToString
            ' The new row starts with "N/A" for ControlPerson and empty strings for the country,
            ' TIN and reason columns. The user fills these in the grid.
            dRow("ControlPerson") = "N/A"
            dRow("qCountryID") = ""
            dRow("TIN") = ""
            dRow("Reason") = ""
            dRow("ReasonDetails") = ""
            DTIndividualTax.Rows.Add(dRow)

            GridControl1.Focus()
        Catch ex As Exception
            If ExceptionPolicy.HandleException(ex, "PresentationPolicy") Then
                Throw
            End If
        End Try
    End Sub

    ''' <summary>
    ''' Pressing Insert in the tax grid appends another blank row for the current principal. Handled
    ''' is set so the key is not processed further.
    ''' </summary>
    Private Sub GridView1_Keyup(sender As Object, e As KeyEventArgs) Handles GridView1.KeyUp
        Try
            If e.KeyCode = Keys.Insert Then
                LoadDataToGridIndividual()
                e.Handled = True
            End If
        Catch ex As Exception
            If ExceptionPolicy.HandleException(ex, "PresentationPolicy") Then
                Throw
            End If
        End Try
    End Sub

    ''' <summary>
    ''' Pressing Delete asks for confirmation first. Only a Yes answer removes the focused row from
    ''' the grid's bound table. This handler has no exception policy wrapper.
    ''' </summary>
    Private Sub GridView1_KeyDown(sender As Object, e As KeyEventArgs) Handles GridView1.KeyDown
        If e.KeyCode = Keys.Delete Then
            If MessageBox.Show("Delete row?", "Confirmation", MessageBoxButtons.YesNo) = System.Windows.Forms.DialogResult.Yes Then
                ' The sender is the GridView that raised the event. The row is removed through it
                ' so the focused row handle refers to the same view.
                Dim view As DevExpress.XtraGrid.Views.Grid.GridView = sender
                view.DeleteRow(view.FocusedRowHandle)
            End If
        End If
    End Sub

End Class
