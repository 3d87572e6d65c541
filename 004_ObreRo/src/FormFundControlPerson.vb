Imports Microsoft.Practices.EnterpriseLibrary.ExceptionHandling
Imports PelnoVik
Imports PelnoVik.RS_CALSAVOTran.dsCALSAVOTran

''' <summary>
''' One control person of a corporate principal, opened from FormFundPrincipal's control person
''' list: a new one, or one the caller has filled in and named with SetControlPerson. Save writes
''' it through CALSAVOTranService.UpdateAmlaControlPerson and closes the dialog.
''' </summary>
Public Class FormFundControlPerson

    ''' <summary>
    ''' m_Principal keys both the lookup and the saved row in BtnSave_Click. It stays "" unless
    ''' SetPrincipal is called before Save.
    ''' </summary>
    Private m_FundCode As String = ""
    Private m_Principal As String = ""

    Public Sub New()
        InitializeComponent()

        ' These seven lookups load their lists on demand, and each of their names has a case in
        ' LoadCMBCtrl. Other lookups, such as CmbBirthTown, get no such handlers here.
        For Each Cmb As FendarenControls.FendarenLookUpEdit In {CmbBirthCountry, CmbCountry, CmbState, CmbCity, CMBMailCountry, CmbMailState, CmbMailCity}
            AddHandler Cmb.ButtonPressed, AddressOf comboControl_ButtonPressed
            AddHandler Cmb.ProcessNewValue, AddressOf comboControl_ProcessNewValue
        Next
    End Sub

    Public Sub SetFundCode(ByVal v_Code As String)
        m_FundCode = v_Code
        ' SetMyValue sets the key without loading the list, so the edit may show the raw code
        ' until its list is loaded.
        CmbFundCode.SetMyValue(v_Code)
    End Sub

    Public Sub SetPrincipal(ByVal v_Principal As String)
        m_Principal = v_Principal
        ' The text box only shows the principal; saving reads m_Principal.
        TxtPrincipal.EditValue = v_Principal
    End Sub

    ''' <summary>
    ''' An existing control person keeps its code.
    ''' </summary>
    Public Sub SetControlPerson(ByVal v_ControlPerson As String)
        TxtControlPerson.EditValue = v_ControlPerson
        ' Locking the code keeps Save on the same record, since the save looks the row up by
        ' principal and this code.
        TxtControlPerson.Enabled = False
    End Sub

    ''' <summary>
    ''' The lists of the country, state and city lookups, a state's within its country and a
    ''' city's within its state, as FormFundPrincipal loads them.
    ''' </summary>
    Private Sub LoadCMBCtrl(ByVal v_ObjCmb As DevExpress.XtraEditors.LookUpEdit, Optional ByVal v_sKey As String = Nothing)
        ' The control's name, upper-cased, picks the list, so a lookup whose name is not listed
        ' loads nothing.
        Select Case UCase(v_ObjCmb.Name)
            Case "CMBBIRTHCOUNTRY", "CMBCOUNTRY", "CMBMAILCOUNTRY"
                ModClientUtility.QuickCMBLoad("COUNTRYSDF", v_ObjCmb, v_sKey, Nothing, Nothing, Nothing, Nothing, 0, 0)
            Case "CMBSTATE"
                ' A state list is filtered by its country's current key, and a city list by its
                ' state's. "" & EditValue turns an unpicked parent into "", so the user should
                ' pick country, then state, then city. The mailing chain (CMBMailCountry,
                ' CmbMailState, CmbMailCity) is separate from the home chain.
                ModClientUtility.QuickCMBLoad("STATESDF", v_ObjCmb, v_sKey, "" & CmbCountry.EditValue, Nothing, Nothing, Nothing, 0, 0)
            Case "CMBMAILSTATE"
                ModClientUtility.QuickCMBLoad("STATESDF", v_ObjCmb, v_sKey, "" & CMBMailCountry.EditValue, Nothing, Nothing, Nothing, 0, 0)
            Case "CMBCITY"
                ModClientUtility.QuickCMBLoad("CITYSDF", v_ObjCmb, v_sKey, "" & CmbState.EditValue, Nothing, Nothing, Nothing, 0, 0)
            Case "CMBMAILCITY"
                ModClientUtility.QuickCMBLoad("CITYSDF", v_ObjCmb, v_sKey, "" & CmbMailState.EditValue, Nothing, Nothing, Nothing, 0, 0)
        End Select
    End Sub

    Private Sub comboControl_ButtonPressed(sender As Object, e As DevExpress.XtraEditors.Controls.ButtonPressedEventArgs)
        Try
            ' Only the ellipsis button loads and opens the list; the lookup's other buttons keep
            ' their normal behaviour.
            If e.Button.Kind = DevExpress.XtraEditors.Controls.ButtonPredefines.Ellipsis Then
                LoadCMBCtrl(sender)
                sender.ShowPopup()
            End If
        Catch ex As Exception
            If ExceptionPolicy.HandleException(ex, "PresentationPolicy") Then Throw
        End Try
    End Sub

    Private Sub comboControl_ProcessNewValue(sender As Object, e As DevExpress.XtraEditors.Controls.ProcessNewValueEventArgs)
        Try
            ' Comparing with Nothing treats Nothing as "", so empty text loads nothing; otherwise
            ' the typed text narrows the list.
            If sender.Text <> Nothing Then
                LoadCMBCtrl(sender, sender.Text)
                sender.ShowPopup()
            End If
        Catch ex As Exception
            If ExceptionPolicy.HandleException(ex, "PresentationPolicy") Then Throw
        End Try
    End Sub

    ''' <summary>
    ''' The control person is updated where the principal already has one of its code, and added
    ''' otherwise. Its code, names, IC and date of birth are required.
    ''' </summary>
    Private Sub BtnSave_Click(sender As Object, e As EventArgs) Handles BtnSave.Click
        Try
            ' Or evaluates every check. Only these five fields are required; the rest may be
            ' blank.
            If TxtControlPerson.Text = "" Or TxtSurname.Text = "" Or TxtFirstname.Text = "" Or TxtICPassport.Text = "" Or dtDob.EditValue Is Nothing Then
                MessageBox.Show("Control Person Code, Surname, First Name, IC / Passport No. and Date of Birth " & MYLanguage.Str_CannotBeEmpty, MYLanguage.Str_Stop, MessageBoxButtons.OK, MessageBoxIcon.Error)
                Exit Sub
            End If

            Dim CPTable As aaDORDAVIOAmlaControlPersonCalsavoDataTable = FendarenServices.CALSAVOTranService.GetAmlaControlPersonByPrincipalAndControlPerson(m_Principal, TxtControlPerson.Text)
            ' If evaluates only the chosen branch. An existing row is edited in place and becomes
            ' Modified, while a new row stays detached until it is added below.
            Dim CPRow As aaDORDAVIOAmlaControlPersonCalsavoRow = If(CPTable.Rows.Count > 0, CPTable(0), CPTable.NewaaDORDAVIOAmlaControlPersonCalsavoRow)
            ' Every column is set from the form, so on an existing row a blank control overwrites
            ' the stored value with a blank. Plain combos store their display text, while lookups
            ' store their key through "" & EditValue, which gives "" when nothing is picked.
            CPRow.Principal = m_Principal
            CPRow.ControlPerson = TxtControlPerson.Text
            CPRow.Salutation = CmbSalutation.Text
            CPRow.Surname = TxtSurname.Text
            CPRow.Firstname = TxtFirstname.Text
            CPRow.Othername = TxtOthername.Text
            CPRow.Gender = CmbGender.Text
            CPRow.MaritalStatus = CmbMaritalStatus.Text
            CPRow.Race = CmbRace.Text
            CPRow.Nationality = CMBNationality.Text
            CPRow.DateOfBirth = dtDob.DateTime
            CPRow.Religion = CmbReligion.Text
            CPRow.AnnualIncome = CmbAnnualIncome.Text
            CPRow.SourceOfIncome = cmbSourceIncome.Text
            CPRow.ICNumber = TxtICPassport.Text
            CPRow.Occupation = CmbOccupation.Text
            CPRow.Tel = TxtTel.Text
            CPRow.Mobile = TxtMobile.Text
            CPRow.Email = TxtEmail.Text
            CPRow.Address = TxtAddress.Text
            ' Only the postcodes are trimmed; other texts are stored as typed.
            CPRow.PostCode = Trim(TxtPostcode.Text)
            CPRow.City = "" & CmbCity.EditValue
            CPRow.State = "" & CmbState.EditValue
            CPRow.Country = "" & CmbCountry.EditValue
            CPRow.MailingAddress = TxtMailingAddress.Text
            CPRow.MailingPostCode = Trim(TxtMailingPostcode.Text)
            CPRow.MailingCity = "" & CmbMailCity.EditValue
            CPRow.MailingState = "" & CmbMailState.EditValue
            CPRow.MailingCountry = "" & CMBMailCountry.EditValue
            CPRow.ControlPLP = CmbPLPCP.Text
            CPRow.ControlPT = CmbPTCP.Text
            CPRow.ControlPLA = CmbPLACP.Text
            CPRow.TaxDeclare = CmbTaxDeclare.Text
            CPRow.RelevantLegalName = TxtLegalName.Text
            CPRow.Designation = TxtDesignation.Text
            CPRow.Department = TxtDepartment.Text
            CPRow.RelatedName = TxtRelatedName.Text
            CPRow.RelatedRelationship = CmbRelatedRelationship.Text
            CPRow.IncomeTaxNumber = TxtIncomeTaxNumber.Text
            CPRow.BirthTown = "" & CmbBirthTown.EditValue
            CPRow.BirthCountry = "" & CmbBirthCountry.EditValue
            CPRow.LastKeyInBy = SecurityManager.CurrentUser.U_ID
            CPRow.LastKeyInDate = FendarenServices.UtilityService.g_dtSysNow
            ' A detached new row must be added so the table holds it in the Added state; an
            ' existing row is already in the table.
            If CPRow.RowState = DataRowState.Detached Then CPTable.Rows.Add(CPRow)

            FendarenServices.CALSAVOTranService.UpdateAmlaControlPerson(CPTable)
            ' OK tells a caller that used ShowDialog that the record was saved; an exception
            ' leaves the dialog open.
            Me.DialogResult = DialogResult.OK
            Me.Close()
        Catch ex As Exception
            If ExceptionPolicy.HandleException(ex, "PresentationPolicy") Then Throw
        End Try
    End Sub

    Private Sub BtnCancel_Click(sender As Object, e As EventArgs) Handles BtnCancel.Click
        ' Cancel closes the dialog without writing anything.
        Me.DialogResult = DialogResult.Cancel
        Me.Close()
    End Sub

End Class
