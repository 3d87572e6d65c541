' Drives a wizard that records a fund's AMLA principal as an individual, a joint applicant or a
' corporate. It fills lookup combos by control name, turns groups of inputs on and off, and checks
' typed principal codes against existing records before a page may advance. It also opens or
' closes dependent inputs when a choice changes. The Load event runs Initialize, which reads the
' fund code stored by SetFundCode, so SetFundCode must be called before the form is shown. Every
' method except Initialize sends exceptions to the "PresentationPolicy" exception policy, and
' rethrows only when the policy asks for it.
Imports System.Drawing
Imports System.Windows.Forms
Imports DevExpress.XtraEditors
Imports DevExpress.Utils
Imports Microsoft.Practices.EnterpriseLibrary.ExceptionHandling
Imports PelnoVik
Imports NordeTor

Partial Public Class FormFundPrincipal
    Inherits DevExpress.XtraEditors.XtraForm

#Region "Private Method"
    ''' <summary>
    ''' Chooses the lookup source from the combo's own name, so one method serves every lookup on
    ''' the form. A name with no matching Case does nothing. v_sKey is passed to the lookup
    ''' unchanged. Three cases build their own derived-table SQL and pass pipe-separated lists for
    ''' value fields, captions and widths, two entries each and in the same order, to GetLookUpData
    ''' and then SetCMB. The other cases go through QuickCMBLoad with a named lookup.
    ''' </summary>
    Private Sub LoadCMBCtrl(ByVal v_ObjCmb As DevExpress.XtraEditors.LookUpEdit, Optional ByVal v_sKey As String = Nothing)
        Dim properties = v_ObjCmb.Properties

        Dim sCmbValueField As String
        Dim sCmbDisplayField As String
        Dim sCmbColumnWidth As String
        Dim sCmbColumnName As String

        ' Starts as an empty table. Only the three hand-built cases replace it with a lookup
        ' result. The QuickCMBLoad cases never use it.
        Dim MsTable As New PelnoVik.RS_UtilityService.dsCALSAVOGeneral.GeneralLookUpDataTable
        Try
            ' UCase makes the match ignore case, so a control named "CmbFundCode" still reaches
            ' the "CMBFUNDCODE" case.
            Select Case UCase(v_ObjCmb.Name)

                Case "CMBFUNDCODE"
                    sCmbValueField = "qFundCode|FundName"
                    sCmbDisplayField = "Fund Code|Fund Name"
                    sCmbColumnWidth = "100|250"
                    ' Lists funds that have no row in aaAAAAMLAsdf, plus the fund already
                    ' selected, so the current choice stays in the list. Appending "" turns a
                    ' Nothing EditValue into an empty string before CStr. Doubling quotes keeps
                    ' the value inside the SQL literal, so a value of O'X becomes O''X.
                    sCmbColumnName = "( Select A.qFundCode, FundName from aaDORDAVIOFundCalsavo A left outer join aaAAAAMLAsdf B on A.qFundCode = B.qFundCode where B.qFundCode is NUll or A.qFundCode = '" & Replace(CStr(CmbFundCode.EditValue & ""), "'", "''") & "') As FundAmla"
                    MsTable = FendarenServices.UtilityService.GetLookUpData(sCmbValueField, sCmbColumnName, v_sKey, Nothing, Nothing, Nothing)
                    ModClientUtility.SetCMB(v_ObjCmb, MsTable, sCmbValueField, sCmbDisplayField, sCmbColumnWidth, 0, 0)
                Case "CMBCOUNTRY"
                    ' Country combos use the "COUNTRYSDF" lookup and pass no parent value, so they
                    ' always load in full.
                    Call ModClientUtility.QuickCMBLoad("COUNTRYSDF", v_ObjCmb, v_sKey, Nothing, Nothing, Nothing, Nothing, 0, 0)
                Case "CMBOTHERNATIONALITY"
                    Call ModClientUtility.QuickCMBLoad("COUNTRYSDF", v_ObjCmb, v_sKey, Nothing, Nothing, Nothing, Nothing, 0, 0)
                Case "CMBMAILCOUNTRY"
                    Call ModClientUtility.QuickCMBLoad("COUNTRYSDF", v_ObjCmb, v_sKey, Nothing, Nothing, Nothing, Nothing, 0, 0)
                Case "CMBJOINTAPPLICANTCOUNTRY"
                    Call ModClientUtility.QuickCMBLoad("COUNTRYSDF", v_ObjCmb, v_sKey, Nothing, Nothing, Nothing, Nothing, 0, 0)
                Case "CMBJOINTAPPLICANTMAILCOUNTRY"
                    Call ModClientUtility.QuickCMBLoad("COUNTRYSDF", v_ObjCmb, v_sKey, Nothing, Nothing, Nothing, Nothing, 0, 0)
                Case "CMBCORPORATECOUNTRY"
                    Call ModClientUtility.QuickCMBLoad("COUNTRYSDF", v_ObjCmb, v_sKey, Nothing, Nothing, Nothing, Nothing, 0, 0)
                Case "CMBCORPORATEMAILCOUNTRY"
                    Call ModClientUtility.QuickCMBLoad("COUNTRYSDF", v_ObjCmb, v_sKey, Nothing, Nothing, Nothing, Nothing, 0, 0)
                Case "CMBSTATE"
                    ' Each state or city combo is filtered by its parent combo's EditValue. If the
                    ' parent has no value, ToString on Nothing throws and the catch below takes
                    ' over. The parents must therefore be filled in order: country, then state,
                    ' then city.
                    Call ModClientUtility.QuickCMBLoad("STATESDF", v_ObjCmb, v_sKey, CmbCountry.EditValue.ToString, Nothing, Nothing, Nothing, 0, 0)
                Case "CMBCITY"
                    Call ModClientUtility.QuickCMBLoad("CITYSDF", v_ObjCmb, v_sKey, CmbState.EditValue.ToString, Nothing, Nothing, Nothing, 0, 0)
                Case "CMBMAILSTATE"
                    Call ModClientUtility.QuickCMBLoad("STATESDF", v_ObjCmb, v_sKey, CMBMailCountry.EditValue.ToString, Nothing, Nothing, Nothing, 0, 0)
                Case "CMBMAILCITY"
                    Call ModClientUtility.QuickCMBLoad("CITYSDF", v_ObjCmb, v_sKey, CmbMailState.EditValue.ToString, Nothing, Nothing, Nothing, 0, 0)
                Case "CMBJOINTAPPLICANTSTATE"
                    Call ModClientUtility.QuickCMBLoad("STATESDF", v_ObjCmb, v_sKey, CmbJointApplicantCountry.EditValue.ToString, Nothing, Nothing, Nothing, 0, 0)
                Case "CMBJOINTAPPLICANTCITY"
                    Call ModClientUtility.QuickCMBLoad("CITYSDF", v_ObjCmb, v_sKey, CmbJointApplicantState.EditValue.ToString, Nothing, Nothing, Nothing, 0, 0)
                Case "CMBJOINTAPPLICANTMAILSTATE"
                    Call ModClientUtility.QuickCMBLoad("STATESDF", v_ObjCmb, v_sKey, CmbJointApplicantMailCountry.EditValue.ToString, Nothing, Nothing, Nothing, 0, 0)
                Case "CMBJOINTAPPLICANTMAILCITY"
                    Call ModClientUtility.QuickCMBLoad("CITYSDF", v_ObjCmb, v_sKey, CmbJointApplicantMailState.EditValue.ToString, Nothing, Nothing, Nothing, 0, 0)
                Case "CMBCORPORATESTATE"
                    Call ModClientUtility.QuickCMBLoad("STATESDF", v_ObjCmb, v_sKey, CmbCorporateCountry.EditValue.ToString, Nothing, Nothing, Nothing, 0, 0)
                Case "CMBCORPORATECITY"
                    Call ModClientUtility.QuickCMBLoad("CITYSDF", v_ObjCmb, v_sKey, CmbCorporateState.EditValue.ToString, Nothing, Nothing, Nothing, 0, 0)
                Case "CMBCORPORATEMAILSTATE"
                    Call ModClientUtility.QuickCMBLoad("STATESDF", v_ObjCmb, v_sKey, CmbCorporateMailCountry.EditValue.ToString, Nothing, Nothing, Nothing, 0, 0)
                Case "CMBCORPORATEMAILCITY"
                    Call ModClientUtility.QuickCMBLoad("CITYSDF", v_ObjCmb, v_sKey, CmbCorporateMailState.EditValue.ToString, Nothing, Nothing, Nothing, 0, 0)
                Case "CMBEMPLOYERCOUNTRY"
                    Call ModClientUtility.QuickCMBLoad("COUNTRYSDF", v_ObjCmb, v_sKey, Nothing, Nothing, Nothing, Nothing, 0, 0)
                Case "CMBEMPLOYERSTATE"
                    Call ModClientUtility.QuickCMBLoad("STATESDF", v_ObjCmb, v_sKey, CmbEmployerCountry.EditValue.ToString, Nothing, Nothing, Nothing, 0, 0)
                Case "CMBEMPLOYERCITY"
                    Call ModClientUtility.QuickCMBLoad("CITYSDF", v_ObjCmb, v_sKey, CmbEmployerState.EditValue.ToString, Nothing, Nothing, Nothing, 0, 0)
                Case "CMBBIRTHCOUNTRY"
                    Call ModClientUtility.QuickCMBLoad("COUNTRYSDF", v_ObjCmb, v_sKey, Nothing, Nothing, Nothing, Nothing, 0, 0)
                Case "CMBBIRTHTOWN"
                    sCmbValueField = "qCityID|CityName"
                    sCmbDisplayField = "City ID | City Name"
                    sCmbColumnWidth = "50|100"
                    ' Birth towns are filtered by the birth country the same way the fund query is
                    ' built. Reusing the alias FundAmla only names the derived table.
                    sCmbColumnName = "( Select qCityID, CityName from aaDORDAVIOCityCalsavo A where qCountryID = '" & Replace(CStr(CmbBirthCountry.EditValue & ""), "'", "''") & "') As FundAmla"
                    MsTable = FendarenServices.UtilityService.GetLookUpData(sCmbValueField, sCmbColumnName, v_sKey, Nothing, Nothing, Nothing)
                    ModClientUtility.SetCMB(v_ObjCmb, MsTable, sCmbValueField, sCmbDisplayField, sCmbColumnWidth, 0, 0)
                Case "CMBCONTROLPERSON"
                    sCmbValueField = "ControlPerson|qFundCode"
                    sCmbDisplayField = "Control Person| Fund Code"
                    sCmbColumnWidth = "100|100"
                    ' Lists only the control persons already stored for the fund selected in
                    ' CmbFundCode.
                    sCmbColumnName = "( Select ControlPerson, qFundCode from aaDORDAVIOAmlaControlPersonCalsavo A where qFundCode = '" & Replace(CStr(CmbFundCode.EditValue & ""), "'", "''") & "') As FundAmla"
                    MsTable = FendarenServices.UtilityService.GetLookUpData(sCmbValueField, sCmbColumnName, v_sKey, Nothing, Nothing, Nothing)
                    ModClientUtility.SetCMB(v_ObjCmb, MsTable, sCmbValueField, sCmbDisplayField, sCmbColumnWidth, 0, 0)
            End Select
        Catch ex As Exception
            ' When the policy returns False, the exception is swallowed and the combo keeps
            ' whatever it showed before.
            If ExceptionPolicy.HandleException(ex, "PresentationPolicy") Then Throw
        End Try
    End Sub
    ''' <summary>
    ''' Sets Enabled on one fixed group of controls, chosen by v_sType. Unlike LoadCMBCtrl, the
    ''' match is exact and case-sensitive: "address" matches nothing, and an unknown type changes
    ''' nothing. The arrays are typed Object, so Enabled is resolved late-bound at run time.
    ''' </summary>
    Private Sub EnableControl(ByVal v_bEnable As Boolean, ByVal v_sType As String)
        Try

            Select Case v_sType
                Case "Corporate"

                    Dim Ctrl As Object() = New Object() {TxtCompanyRegNo, TxtCorporateName, TxtDepartment, CmbEntityType, dtInceptionDate, CmbCorpStatus, CmbCorpIncomeSource}
                    For i As Integer = 0 To Ctrl.Length - 1
                        Ctrl(i).Enabled = v_bEnable
                    Next
                Case "Address"
                    Dim Ctrl As Object() = New Object() {TxtAddress, CmbCity, TxtPostcode, CmbState, CmbCountry}
                    For i As Integer = 0 To Ctrl.Length - 1
                        Ctrl(i).Enabled = v_bEnable
                    Next
                Case "JAAddress"
                    Dim Ctrl As Object() = New Object() {TxtJointApplicantAddress, CmbJointApplicantCity, TxtJointApplicantPostcode, CmbJointApplicantState, CmbJointApplicantCountry}
                    For i As Integer = 0 To Ctrl.Length - 1
                        Ctrl(i).Enabled = v_bEnable
                    Next
                Case "CorporateAddress"

                    Dim Ctrl As Object() = New Object() {TxtCorporateAddress, CmbCorporateCity, TxtCorporatePostcode, CmbCorporateState, CmbCorporateCountry}
                    For i As Integer = 0 To Ctrl.Length - 1
                        Ctrl(i).Enabled = v_bEnable
                    Next
            End Select
        Catch ex As Exception
            If ExceptionPolicy.HandleException(ex, "PresentationPolicy") Then Throw
        End Try
    End Sub

#End Region

#Region "Public Method"
    ''' <summary>
    ''' Stores the fund code that Initialize reads during Load. Calling this after the form has
    ''' loaded does not re-run that setup.
    ''' </summary>
    Public Sub SetFundCode(ByVal v_Code As String)
        Try
            m_Code = v_Code
        Catch ex As Exception
            If ExceptionPolicy.HandleException(ex, "PresentationPolicy") Then Throw
        End Try
    End Sub
    ''' <summary>
    ''' Stores the flag in the form-level field bAmla.
    ''' </summary>
    Public Sub SetBAmla(ByVal v_Amla As Boolean)
        Try
            bAmla = v_Amla
        Catch ex As Exception
            If ExceptionPolicy.HandleException(ex, "PresentationPolicy") Then Throw
        End Try
    End Sub
#End Region

#Region "Private event"

    ''' <summary>
    ''' Load fires once per form instance, so Initialize and the handler wiring inside it run only
    ''' once.
    ''' </summary>
    Private Sub FormFundAmla_Load(sender As Object, e As System.EventArgs) Handles MyBase.Load
        Try
            Initialize()
        Catch ex As Exception
            If ExceptionPolicy.HandleException(ex, "PresentationPolicy") Then Throw
        End Try
    End Sub

    ''' <summary>
    ''' Runs when focus leaves the principal box. A disabled or empty box skips the check, and
    ''' AllowNext keeps its previous value. The lookup runs every time focus leaves, so replacing a
    ''' duplicate code with a new one reopens the page.
    ''' </summary>
    Private Sub TxtPrincipal_ValidatingEditor(sender As Object, e As System.EventArgs) Handles TxtPrincipal.Validating
        Try
            If TxtPrincipal.Enabled = True Then
                ' Only a code not yet in aaDORDAVIOAmlaPrincipalCalsavo lets the individual page advance.
                If TxtPrincipal.Text <> "" Then
                    ' The code sent to CheckRecExist comes from EditValue. The emptiness test
                    ' above uses Text.
                    Dim sCode As String = TxtPrincipal.EditValue.ToString
                    Dim bExist As Boolean = FendarenServices.UtilityService.CheckRecExist("Principal", sCode, "aaDORDAVIOAmlaPrincipalCalsavo", "")
                    If bExist = True Then
                        MessageBox.Show("Principal Code Already Exist", "Error", MessageBoxButtons.OK, MessageBoxIcon.Error)
                        PgIndividual.AllowNext = False
                    Else
                        PgIndividual.AllowNext = True
                    End If
                End If
            End If
        Catch ex As Exception
            If ExceptionPolicy.HandleException(ex, "PresentationPolicy") Then Throw
        End Try
    End Sub

    Private Sub TxtJointApplicantPrincipal_ValidatingEditor(sender As Object, e As System.EventArgs) Handles TxtJointApplicantPrincipal.Validating
        Try
            If TxtJointApplicantPrincipal.Enabled = True Then
                If TxtJointApplicantPrincipal.Text <> "" Then
                    Dim sCode As String = TxtJointApplicantPrincipal.EditValue.ToString
                    Dim bExist As Boolean = FendarenServices.UtilityService.CheckRecExist("Principal", sCode, "aaDORDAVIOAmlaPrincipalCalsavo", "")
                    ' A joint applicant code is also rejected when it equals the individual
                    ' principal code, even if no stored record has it. For example, "P01" typed in
                    ' both boxes blocks PgIndividual3.
                    If bExist = True Or sCode = TxtPrincipal.Text Then
                        MessageBox.Show("Principal Code Already Exist", "Error", MessageBoxButtons.OK, MessageBoxIcon.Error)
                        PgIndividual3.AllowNext = False
                    Else
                        PgIndividual3.AllowNext = True
                    End If
                End If
            End If
        Catch ex As Exception
            If ExceptionPolicy.HandleException(ex, "PresentationPolicy") Then Throw
        End Try
    End Sub

    ''' <summary>
    ''' Same check for a corporate principal, but it gates PgCorporate and does not compare against
    ''' the individual's code.
    ''' </summary>
    Private Sub TxtCorporatePrincipal_ValidatingEditor(sender As Object, e As System.EventArgs) Handles TxtCorporatePrincipal.Validating
        Try
            If TxtCorporatePrincipal.Enabled = True Then
                If TxtCorporatePrincipal.Text <> "" Then
                    Dim sCode As String = TxtCorporatePrincipal.EditValue.ToString
                    Dim bExist As Boolean = FendarenServices.UtilityService.CheckRecExist("Principal", sCode, "aaDORDAVIOAmlaPrincipalCalsavo", "")
                    If bExist = True Then
                        MessageBox.Show("Principal Code Already Exist", "Error", MessageBoxButtons.OK, MessageBoxIcon.Error)
                        PgCorporate.AllowNext = False
                    Else
                        PgCorporate.AllowNext = True
                    End If
                End If
            End If
        Catch ex As Exception
            If ExceptionPolicy.HandleException(ex, "PresentationPolicy") Then Throw
        End Try
    End Sub
    ''' <summary>
    ''' Has no Handles clause. Initialize attaches it to SelectedIndexChanged. Index 0 opens the
    ''' related-person name and relationship. Any other index, including -1 for no selection, closes
    ''' both and clears them so no stale related details remain.
    ''' </summary>
    Private Sub RadioGroup1_EditValueChanged(sender As Object, e As System.EventArgs)
        Try

            Select Case RadioGroup1.SelectedIndex
                Case 0
                    TxtRelatedName.Enabled = True
                    CmbRelatedRelationship.Enabled = True
                Case Else
                    TxtRelatedName.Enabled = False
                    CmbRelatedRelationship.Enabled = False
                    TxtRelatedName.Text = ""
                    CmbRelatedRelationship.Text = ""
            End Select
        Catch ex As Exception
            If ExceptionPolicy.HandleException(ex, "PresentationPolicy") Then Throw
        End Try
    End Sub

    ''' <summary>
    ''' Tax-declaration choices at index 1 or 3 open GridControl1. Every other index, including -1,
    ''' disables it without clearing the rows it holds.
    ''' </summary>
    Private Sub cmbTaxDeclare_EditValueChanged(sender As System.Object, e As System.EventArgs) Handles CmbTaxDeclare.EditValueChanged
        Try

            Select Case CmbTaxDeclare.SelectedIndex
                Case 1, 3
                    GridControl1.Enabled = True

                Case Else
                    GridControl1.Enabled = False

            End Select
        Catch ex As Exception
            If ExceptionPolicy.HandleException(ex, "PresentationPolicy") Then Throw
        End Try
    End Sub

    ''' <summary>
    ''' Same rule for the joint applicant, driving GridControl3.
    ''' </summary>
    Private Sub cmbTaxDeclareJointApplicant_EditValueChanged(sender As System.Object, e As System.EventArgs) Handles CmbTaxDeclareJointApplicant.EditValueChanged
        Try

            Select Case CmbTaxDeclareJointApplicant.SelectedIndex
                Case 1, 3
                    GridControl3.Enabled = True

                Case Else
                    GridControl3.Enabled = False

            End Select
        Catch ex As Exception
            If ExceptionPolicy.HandleException(ex, "PresentationPolicy") Then Throw
        End Try
    End Sub
    ''' <summary>
    ''' Same rule for the corporate, driving GridControl2 rather than GridControl3.
    ''' </summary>
    Private Sub cmbTaxDeclareCorporate_EditValueChanged(sender As System.Object, e As System.EventArgs) Handles CmbTaxDeclareCorporate.EditValueChanged
        Try

            Select Case CmbTaxDeclareCorporate.SelectedIndex
                Case 1, 3
                    GridControl2.Enabled = True

                Case Else
                    GridControl2.Enabled = False

            End Select
        Catch ex As Exception
            If ExceptionPolicy.HandleException(ex, "PresentationPolicy") Then Throw
        End Try
    End Sub

    ''' <summary>
    ''' Only index 3 opens the free-text box, with a yellow background. Any other choice clears it
    ''' and restores the grey, disabled state that Initialize first gives it.
    ''' </summary>
    Private Sub cmbCorpIncomeSource_EditValueChanged(sender As System.Object, e As System.EventArgs) Handles CmbCorpIncomeSource.EditValueChanged
        Try

            Select Case CmbCorpIncomeSource.SelectedIndex
                Case 3
                    TxtCorporateOthers.Enabled = True
                    TxtCorporateOthers.BackColor = Color.LightGoldenrodYellow
                Case Else
                    TxtCorporateOthers.Enabled = False
                    TxtCorporateOthers.Text = ""
                    TxtCorporateOthers.BackColor = Color.LightGray
            End Select
        Catch ex As Exception
            If ExceptionPolicy.HandleException(ex, "PresentationPolicy") Then Throw
        End Try
    End Sub

    ''' <summary>
    ''' Same pattern for corporate status: index 3 opens TxtOtherStatus, and other choices clear and
    ''' grey it.
    ''' </summary>
    Private Sub cmbCorpStatus_EditValueChanged(sender As System.Object, e As System.EventArgs) Handles CmbCorpStatus.EditValueChanged
        Try

            Select Case CmbCorpStatus.SelectedIndex
                Case 3
                    TxtOtherStatus.Enabled = True
                    TxtOtherStatus.BackColor = Color.LightGoldenrodYellow
                Case Else
                    TxtOtherStatus.Enabled = False
                    TxtOtherStatus.Text = ""
                    TxtOtherStatus.BackColor = Color.LightGray
            End Select
        Catch ex As Exception
            If ExceptionPolicy.HandleException(ex, "PresentationPolicy") Then Throw
        End Try
    End Sub

#End Region

    ''' <summary>
    ''' Puts the wizard in its starting state: the boxes that only another answer opens (an
    ''' "Others" choice, a related person, a joint applicant, tax residency elsewhere) are closed.
    ''' With a fund code set, the fund is fixed, and a fund that already has its AMLA principal
    ''' gets it loaded, as an individual or as a corporate with its control persons.
    ''' </summary>
    Private Sub Initialize()
        ' The related-person choice's items carry no value, so only its index changes.
        AddHandler RadioGroup1.SelectedIndexChanged, AddressOf RadioGroup1_EditValueChanged
        ' These handlers are attached here instead of with Handles. Calling Initialize twice would
        ' attach them twice, and each change would then run them twice.
        AddHandler CmbEmployerBusinessDetails.EditValueChanged, AddressOf cmbBusinessDetails_EditValueChanged
        AddHandler CmbRelatedRelationship.EditValueChanged, AddressOf cmbRelatedRelationship_EditValueChanged

        ' Disables every "other" free-text input and greys it out. This is the same look the
        ' index-3 handlers restore when their choice moves away.
        For Each Ctrl As Control In New Control() {TxtOtherMaritalStatus, TxtOtherRace, CmbOtherNationality, TxtOtherSourceOfIncome, TxtOtherOccupation, TxtOtherBusinessDetails, TxtOtherRelation, TxtOtherJASourceOfIncome, TxtOtherStatus, TxtCorporateOthers, TxtOthersInvestment}
            Ctrl.Enabled = False
            Ctrl.BackColor = Color.LightGray
        Next
        TxtRelatedName.Enabled = False
        CmbRelatedRelationship.Enabled = False
        GroupControlJointApplicant.Enabled = False
        GroupControlJointApplicantTax.Enabled = False
        GridControl1.Enabled = False
        GridControl2.Enabled = False
        GridControl3.Enabled = False

        ' In VB, Nothing <> "" is False, so an unset code and an empty code both mean a new entry
        ' with the fund combo left open.
        If m_Code <> "" Then
            CmbFundCode.SetMyValue(m_Code)
            CmbFundCode.Enabled = False
            ' The result is kept in the form field DTAmla. Only its first row is read here.
            DTAmla = FendarenServices.CALSAVOTranService.GetAmlaPrincipalByFundCode(m_Code)
            If DTAmla.Rows.Count > 0 Then
                ' The stored PrincipalType becomes the client type's EditValue, and the resulting
                ' SelectedIndex picks what loads: 0 loads an individual, 1 loads a corporate and
                ' its control persons, and any other index loads nothing. The combo is then locked
                ' so the stored record's kind cannot change.
                CmbClientType.EditValue = DTAmla(0).PrincipalType.ToString
                CmbClientType.Enabled = False
                Select Case CmbClientType.SelectedIndex
                    Case 0
                        LoadIndividual()
                    Case 1
                        LoadCorporate()
                        LoadControlPerson()
                End Select
            End If
        End If
    End Sub

End Class
