' Builds the constructor and UI wiring of a DevExpress form that records a Fund AMLA principal. It
' covers individual, joint-applicant and corporate clients with their addresses, tax residency,
' tagging and investment criteria. Typed DataTables from dsCALSAVOTran are created with the form
' and hold each data set in its own instance. The constructor builds the designer controls, then
' overwrites their captions, then attaches two shared handlers to each of twenty-five lookup
' combos. Pressing a lookup's ellipsis button and typing text not in its list both pass the
' control as sender to LoadCMBCtrl and then open its popup, so one pair of handlers serves every
' lookup.
Imports System.Windows.Forms
Imports DevExpress.XtraBars
Imports DevExpress.XtraEditors
Imports FendarenCommonLib.LookUp
Imports FendarenControls
Imports FendarenCommonLib.DataAccess
Imports FendarenCommonLib
Imports PelnoVik
Imports PelnoVik.RS_CALSAVOTran.dsCALSAVOTran
Imports FendarenCommonLib.LibConstants
Imports System.Resources
Imports System.Data.SqlClient
Partial Public Class FormFundPrincipal
    Inherits DevExpress.XtraEditors.XtraForm

    ''' <summary>
    ''' Starts as an empty string rather than Nothing, so string operations on it need no null check
    ''' before it is first assigned.
    ''' </summary>
    Private m_Code As String = ""
    ''' <summary>
    ''' Typed DataTables from dsCALSAVOTran, each a separate instance. Fields that share a table
    ''' type, such as the three tagging tables below, still hold their rows apart.
    ''' </summary>
    Private DTAmla As New RS_CALSAVOTran.dsCALSAVOTran.aaDORDAVIOAmlaPrincipalCalsavoDataTable
    Private DTAmlaTagging As New RS_CALSAVOTran.dsCALSAVOTran.aaDORDAVIOAmlaTaggingCalsavoDataTable
    Private DTAmlaTaggingJoint As New RS_CALSAVOTran.dsCALSAVOTran.aaDORDAVIOAmlaTaggingCalsavoDataTable
    Private DTCheckTagging As New RS_CALSAVOTran.dsCALSAVOTran.aaDORDAVIOAmlaTaggingCalsavoDataTable

    ''' <summary>
    ''' Three instances of the principal table type, one each for individual, tagging and corporate
    ''' rows.
    ''' </summary>
    Private DTIndividual As New RS_CALSAVOTran.dsCALSAVOTran.aaDORDAVIOAmlaPrincipalCalsavoDataTable
    Private DTTagging As New RS_CALSAVOTran.dsCALSAVOTran.aaDORDAVIOAmlaPrincipalCalsavoDataTable
    Private DTCorporate As New RS_CALSAVOTran.dsCALSAVOTran.aaDORDAVIOAmlaPrincipalCalsavoDataTable
    ''' <summary>
    ''' The DTSave tables are distinct objects of the same principal type, so filling them leaves
    ''' DTIndividual and DTCorporate untouched.
    ''' </summary>
    Private DTSaveIndividual As New RS_CALSAVOTran.dsCALSAVOTran.aaDORDAVIOAmlaPrincipalCalsavoDataTable
    Private DTSaveJointApplicant As New RS_CALSAVOTran.dsCALSAVOTran.aaDORDAVIOAmlaPrincipalCalsavoDataTable
    Private DTSaveCorporate As New RS_CALSAVOTran.dsCALSAVOTran.aaDORDAVIOAmlaPrincipalCalsavoDataTable

    ''' <summary>
    ''' Tax-payer tables, one per party: corporate, individual and joint applicant.
    ''' </summary>
    Private DTCorporateTax As New RS_CALSAVOTran.dsCALSAVOTran.aaDORDAVIOAmlaTaxPayerCalsavoDataTable
    Private DTIndividualTax As New RS_CALSAVOTran.dsCALSAVOTran.aaDORDAVIOAmlaTaxPayerCalsavoDataTable
    Private DTJointTax As New RS_CALSAVOTran.dsCALSAVOTran.aaDORDAVIOAmlaTaxPayerCalsavoDataTable

    ''' <summary>
    ''' Four address tables of one type, one each for the principal, the joint applicant, the
    ''' corporate client and the fund.
    ''' </summary>
    Private DTAddress As New RS_CALSAVOTran.dsCALSAVOTran.aaDORDAVIOAddressCalsavoDataTable
    Private DTAddressJointApplicant As New RS_CALSAVOTran.dsCALSAVOTran.aaDORDAVIOAddressCalsavoDataTable
    Private DTAddressCorporate As New RS_CALSAVOTran.dsCALSAVOTran.aaDORDAVIOAddressCalsavoDataTable
    Private DTAddressFund As New RS_CALSAVOTran.dsCALSAVOTran.aaDORDAVIOAddressCalsavoDataTable

    ''' <summary>
    ''' DTSaveInvestment is a separate instance from DTInvestmentCriteria, although both share the
    ''' investment-criteria table type.
    ''' </summary>
    Private DTInvestmentCriteria As New RS_CALSAVOTran.dsCALSAVOTran.aaDORDAVIOAmlaInvestmentCriteriaCalsavoDataTable
    Private DTSaveInvestment As New RS_CALSAVOTran.dsCALSAVOTran.aaDORDAVIOAmlaInvestmentCriteriaCalsavoDataTable

    ''' <summary>
    ''' The counter and the client-kind flags reset to 0 and False with each new form instance.
    ''' </summary>
    Private i As Integer = 0
    Private bIndividual As Boolean = False
    Private bCorporate As Boolean = False
    Private bControlPerson As Boolean = False

    ''' <summary>
    ''' Three standalone lookup repository items for individual, joint and CP country, created with
    ''' the form. As repository items rather than controls, they appear only once an editor or grid
    ''' column is given them.
    ''' </summary>
    Private cmbCountryIDIndividual As New DevExpress.XtraEditors.Repository.RepositoryItemLookUpEdit
    Private cmbCountryIDJoint As New DevExpress.XtraEditors.Repository.RepositoryItemLookUpEdit
    Private cmbCountryIDCP As New DevExpress.XtraEditors.Repository.RepositoryItemLookUpEdit

    ''' <summary>
    ''' Field initializers run during construction, before the constructor body and
    ''' InitializeComponent. The business date is therefore read once per form, and a failure in
    ''' this service call prevents the form from being created.
    ''' </summary>
    Private dtBoBizDate As Date = FendarenServices.UtilityService.GetBoBizDate(0, 0)

    Public Sub New()
        InitializeComponent()
        ' Must follow InitializeComponent, which creates the labels and groups; before that call
        ' they are Nothing.
        ApplyUIText()

        ' Every lookup combo gets the same ButtonPressed handler, which uses sender to tell which
        ' control to fill. A new lookup needs a line here and a matching line in the
        ' ProcessNewValue list below; otherwise it responds to only one of the two events.
        AddHandler CmbCountry.ButtonPressed, AddressOf comboControl_ButtonPressed
        AddHandler CMBMailCountry.ButtonPressed, AddressOf comboControl_ButtonPressed
        AddHandler CmbJointApplicantCountry.ButtonPressed, AddressOf comboControl_ButtonPressed
        AddHandler CmbJointApplicantMailCountry.ButtonPressed, AddressOf comboControl_ButtonPressed
        AddHandler CmbCorporateCountry.ButtonPressed, AddressOf comboControl_ButtonPressed
        AddHandler CmbCorporateMailCountry.ButtonPressed, AddressOf comboControl_ButtonPressed
        AddHandler CmbEmployerCountry.ButtonPressed, AddressOf comboControl_ButtonPressed
        AddHandler CmbEmployerCity.ButtonPressed, AddressOf comboControl_ButtonPressed
        AddHandler CmbEmployerState.ButtonPressed, AddressOf comboControl_ButtonPressed
        AddHandler CmbFundCode.ButtonPressed, AddressOf comboControl_ButtonPressed
        AddHandler CmbCity.ButtonPressed, AddressOf comboControl_ButtonPressed
        AddHandler CmbState.ButtonPressed, AddressOf comboControl_ButtonPressed
        AddHandler CmbMailCity.ButtonPressed, AddressOf comboControl_ButtonPressed
        AddHandler CmbMailState.ButtonPressed, AddressOf comboControl_ButtonPressed
        AddHandler CmbJointApplicantCity.ButtonPressed, AddressOf comboControl_ButtonPressed
        AddHandler CmbJointApplicantState.ButtonPressed, AddressOf comboControl_ButtonPressed
        AddHandler CmbJointApplicantMailCity.ButtonPressed, AddressOf comboControl_ButtonPressed
        AddHandler CmbJointApplicantMailState.ButtonPressed, AddressOf comboControl_ButtonPressed
        AddHandler CmbCorporateCity.ButtonPressed, AddressOf comboControl_ButtonPressed
        AddHandler CmbCorporateState.ButtonPressed, AddressOf comboControl_ButtonPressed
        AddHandler CmbCorporateMailCity.ButtonPressed, AddressOf comboControl_ButtonPressed
        AddHandler CmbCorporateMailState.ButtonPressed, AddressOf comboControl_ButtonPressed
        AddHandler CmbBirthCountry.ButtonPressed, AddressOf comboControl_ButtonPressed
        AddHandler CmbBirthTown.ButtonPressed, AddressOf comboControl_ButtonPressed
        AddHandler CmbOtherNationality.ButtonPressed, AddressOf comboControl_ButtonPressed


        ' The same twenty-five lookups as above, in a different order. ProcessNewValue fires when
        ' the entered text matches no row of the lookup.
        AddHandler CmbCountry.ProcessNewValue, AddressOf comboControl_ProcessNewValue
        AddHandler CmbOtherNationality.ProcessNewValue, AddressOf comboControl_ProcessNewValue
        AddHandler CMBMailCountry.ProcessNewValue, AddressOf comboControl_ProcessNewValue
        AddHandler CmbJointApplicantCountry.ProcessNewValue, AddressOf comboControl_ProcessNewValue
        AddHandler CmbJointApplicantMailCountry.ProcessNewValue, AddressOf comboControl_ProcessNewValue
        AddHandler CmbCorporateCountry.ProcessNewValue, AddressOf comboControl_ProcessNewValue
        AddHandler CmbCorporateMailCountry.ProcessNewValue, AddressOf comboControl_ProcessNewValue
        AddHandler CmbEmployerCountry.ProcessNewValue, AddressOf comboControl_ProcessNewValue
        AddHandler CmbEmployerCity.ProcessNewValue, AddressOf comboControl_ProcessNewValue
        AddHandler CmbEmployerState.ProcessNewValue, AddressOf comboControl_ProcessNewValue
        AddHandler CmbFundCode.ProcessNewValue, AddressOf comboControl_ProcessNewValue
        AddHandler CmbCity.ProcessNewValue, AddressOf comboControl_ProcessNewValue
        AddHandler CmbState.ProcessNewValue, AddressOf comboControl_ProcessNewValue
        AddHandler CmbMailCity.ProcessNewValue, AddressOf comboControl_ProcessNewValue
        AddHandler CmbMailState.ProcessNewValue, AddressOf comboControl_ProcessNewValue
        AddHandler CmbJointApplicantCity.ProcessNewValue, AddressOf comboControl_ProcessNewValue
        AddHandler CmbJointApplicantState.ProcessNewValue, AddressOf comboControl_ProcessNewValue
        AddHandler CmbJointApplicantMailCity.ProcessNewValue, AddressOf comboControl_ProcessNewValue
        AddHandler CmbJointApplicantMailState.ProcessNewValue, AddressOf comboControl_ProcessNewValue
        AddHandler CmbCorporateCity.ProcessNewValue, AddressOf comboControl_ProcessNewValue
        AddHandler CmbCorporateState.ProcessNewValue, AddressOf comboControl_ProcessNewValue
        AddHandler CmbCorporateMailCity.ProcessNewValue, AddressOf comboControl_ProcessNewValue
        AddHandler CmbCorporateMailState.ProcessNewValue, AddressOf comboControl_ProcessNewValue

        AddHandler CmbBirthCountry.ProcessNewValue, AddressOf comboControl_ProcessNewValue
        AddHandler CmbBirthTown.ProcessNewValue, AddressOf comboControl_ProcessNewValue
    End Sub

    ''' <summary>
    ''' The designer leaves each label and group showing its own name: these are their captions.
    ''' </summary>
    Private Sub ApplyUIText()
        Me.Text = "Fund AMLA Principal"

        ' Captions are set panel by panel: criteria, individual principal, related person,
        ' addresses, employer, tax, joint applicant, corporate and investment.
        GroupControlCriteria.Text = "AMLA Criteria"
        LblFundCode.Text = "Fund Code"
        LblClientType.Text = "Client Type"

        GroupControlIndividual.Text = "Principal Applicant"
        LblPrincipal.Text = "Principal Code"
        LblSalutation.Text = "Salutation"
        LblSurname.Text = "Surname"
        LblFirstname.Text = "First Name"
        LblOthername.Text = "Other Name"
        LblGender.Text = "Gender"
        LblMaritalStatus.Text = "Marital Status"
        LblOtherMaritalStatus.Text = "Other Marital Status"
        LblDOB.Text = "Date of Birth"
        LblICPassport.Text = "IC / Passport No."
        LblRace.Text = "Race"
        LblOtherRace.Text = "Other Race"
        LblNationality.Text = "Nationality"
        LblOtherNationality.Text = "Other Nationality"
        LblBirthCountry.Text = "Country of Birth"
        LblBirthTown.Text = "Town of Birth"
        LblReligion.Text = "Religion"
        LblOccupation.Text = "Occupation"
        LblOtherOccupation.Text = "Other Occupation"
        LblSourceOfIncome.Text = "Source of Income"
        LblOtherSourceOfIncome.Text = "Other Source of Income"
        LblAnnualIncome.Text = "Annual Income"
        LblTel.Text = "Telephone"
        LblMobile.Text = "Mobile"
        LblEmail.Text = "Email"
        LblIncomeTaxNumber.Text = "Income Tax No."
        LblRisk.Text = "Risk"
        LblEstimatedNetWorth.Text = "Estimated Net Worth"
        LblKwspCode.Text = "KWSP Code"

        GroupControlIndividualRelation.Text = "Related Person"
        LblRelatedName.Text = "Name"
        LblRelatedRelationship.Text = "Relationship"

        GroupControlMailingAdd.Text = "Mailing Address"
        LblMailingAddress.Text = "Address"
        LblMailingPostcode.Text = "Postcode"
        LblMailingCity.Text = "City"
        LblMailingState.Text = "State"
        LblMailingCountry.Text = "Country"
        GroupControlAdd.Text = "Residential Address"
        LblAddress.Text = "Address"
        LblPostcode.Text = "Postcode"
        LblCity.Text = "City"
        LblState.Text = "State"
        LblCountry.Text = "Country"

        GroupControlEmployer.Text = "Employer"
        LblEmployerName.Text = "Employer Name"
        LblEmployerNatureOfBusiness.Text = "Nature of Business"
        LblEmployerBusinessDetails.Text = "Business Details"
        LblOtherBusinessDetails.Text = "Other Business Details"
        LblEmployerAddress.Text = "Address"
        LblEmployerPostcode.Text = "Postcode"
        LblEmployerCity.Text = "City"
        LblEmployerState.Text = "State"
        LblEmployerCountry.Text = "Country"
        LblEmployerDesignation.Text = "Designation"
        LblEmployerYearEmployed.Text = "Years Employed"
        LblEmployerContact.Text = "Contact No."
        LblEmployerFax.Text = "Fax"

        GroupControlTaxIndividual.Text = "Tax Residency"
        LblTaxDeclareIndividual.Text = "Tax Declaration"

        GroupControlJointApplicant.Text = "Joint Applicant"
        LblJointApplicantPrincipal.Text = "Principal Code"
        LblJointApplicantSalutation.Text = "Salutation"
        LblJointApplicantSurname.Text = "Surname"
        LblJointApplicantFirstname.Text = "First Name"
        LblJointApplicantOthername.Text = "Other Name"
        LblJointApplicantICPassport.Text = "IC / Passport No."
        LblJointApplicantDOB.Text = "Date of Birth"
        LblJointApplicantGender.Text = "Gender"
        LblJointApplicantRelation.Text = "Relationship"
        LblJointApplicantOccupation.Text = "Occupation"
        LblJointApplicantContact.Text = "Contact No."
        LblJointApplicantEmail.Text = "Email"
        LblJointApplicantAnnualIncome.Text = "Annual Income"
        LblJointApplicantSourceOfIncome.Text = "Source of Income"
        LblOtherJASourceOfIncome.Text = "Other Source of Income"
        GroupControlJointApplicantMailingAdd.Text = "Mailing Address"
        LblJointApplicantMailAddress.Text = "Address"
        LblJointApplicantMailPostcode.Text = "Postcode"
        LblJointApplicantMailCity.Text = "City"
        LblJointApplicantMailState.Text = "State"
        LblJointApplicantMailCountry.Text = "Country"
        GroupControlJointApplicantAdd.Text = "Residential Address"
        LblJointApplicantAddress.Text = "Address"
        LblJointApplicantPostcode.Text = "Postcode"
        LblJointApplicantCity.Text = "City"
        LblJointApplicantState.Text = "State"
        LblJointApplicantCountry.Text = "Country"
        GroupControlJointApplicantTax.Text = "Joint Applicant Tax Residency"
        LblTaxDeclareJointApplicant.Text = "Tax Declaration"
        GroupControlAuthorizedSign.Text = "Authorised Signatory"

        GroupControlCorporate.Text = "Corporate"
        LblCorporatePrincipal.Text = "Principal Code"
        LblCorporateName.Text = "Company Name"
        LblCompanyRegNo.Text = "Company Reg. No."
        LblNatureOfBusiness.Text = "Nature of Business"
        LblInceptionDate.Text = "Date of Incorporation"
        LblStatus.Text = "Status"
        LblOtherStatus.Text = "Other Status"
        LblCompSourceOfIncome.Text = "Source of Funds"
        LblCorporateOthers.Text = "Other Source of Funds"
        LblEntityType.Text = "Entity Type"
        LblDepartment.Text = "Department"
        LblContactPerson1.Text = "Contact Person 1"
        LblContactPerson2.Text = "Contact Person 2"
        ' Copies whatever text LblDesignationDepartment1 holds at this point; this method never
        ' sets that label, so both labels read alike.
        LblDesignationDepartment2.Text = LblDesignationDepartment1.Text
        LblCorporateTelephone.Text = "Telephone"
        LblCorporateEmail.Text = "Email"
        GroupControlCorporateMailingAdd.Text = "Mailing Address"
        LblCorporateMailAddress.Text = "Address"
        LblCorporateMailPostcode.Text = "Postcode"
        LblCorporateMailCity.Text = "City"
        LblCorporateMailState.Text = "State"
        LblCorporateMailCountry.Text = "Country"
        GroupControlCorporateAdd.Text = "Business Address"
        LblCorporateAddress.Text = "Address"
        LblCorporatePostcode.Text = "Postcode"
        LblCorporateCity.Text = "City"
        LblCorporateState.Text = "State"
        LblCorporateCountry.Text = "Country"
        GroupControlCorporateTax.Text = "Tax Residency"
        LblTaxDeclareCorporate.Text = "Tax Declaration"

        GCInvestmentDetails.Text = "Investment Details"
        GCInvestmentAssetClient.Text = "Asset Classes"
    End Sub

    ''' <summary>
    ''' The ellipsis button of a lookup loads its list from the service; the drop-down button
    ''' shows the list loaded last.
    ''' </summary>
    Private Sub comboControl_ButtonPressed(sender As Object, e As DevExpress.XtraEditors.Controls.ButtonPressedEventArgs)
        ' Errors from loading go to the exception policy instead of escaping the event handler,
        ' where an unhandled exception would reach the WinForms thread exception handling.
        Try
            If e.Button.Kind = DevExpress.XtraEditors.Controls.ButtonPredefines.Ellipsis Then
                ' The load has to finish before ShowPopup, or the popup would open over the list
                ' loaded last.
                LoadCMBCtrl(sender)
                ' sender is typed Object, so ShowPopup is resolved by late binding at run time.
                ' This relies on Option Strict Off, and a sender without that method raises an
                ' exception that is caught below.
                sender.ShowPopup()
            End If
        Catch ex As Exception
            ' HandleException applies the PresentationPolicy configuration and returns True when
            ' that policy asks for a rethrow. The bare Throw then rethrows the same exception with
            ' its original stack trace. When it returns False, the policy has dealt with the error
            ' and the event ends quietly.
            If Microsoft.Practices.EnterpriseLibrary.ExceptionHandling.ExceptionPolicy.HandleException(ex, "PresentationPolicy") Then Throw
        End Try
    End Sub

    ''' <summary>
    ''' Text typed into a lookup that is in none of its rows is the key of a new search.
    ''' </summary>
    Private Sub comboControl_ProcessNewValue(sender As Object, e As DevExpress.XtraEditors.Controls.ProcessNewValueEventArgs)
        Try
            ' Text is late-bound here. In VB string comparison, Nothing equals the empty string,
            ' so both a null entry and an empty entry skip the load; for example, clearing the box
            ' starts no lookup.
            If sender.Text <> Nothing Then
                ' Unlike the ellipsis path, which passes only the control, this call also passes
                ' the typed text as a second argument. For example, typing "ABC" hands "ABC" to
                ' LoadCMBCtrl before the popup opens.
                LoadCMBCtrl(sender, sender.Text)
                sender.ShowPopup()
            End If
        Catch ex As Exception
            ' The same policy handling as in comboControl_ButtonPressed: rethrow only when the
            ' policy returns True.
            If Microsoft.Practices.EnterpriseLibrary.ExceptionHandling.ExceptionPolicy.HandleException(ex, "PresentationPolicy") Then Throw
        End Try
    End Sub

End Class
