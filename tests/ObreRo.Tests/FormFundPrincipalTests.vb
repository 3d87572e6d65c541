Imports ObreRo
Imports PelnoVik.RS_CALSAVOTran
Imports Xunit

''' <summary>
''' The AMLA principal wizard of a fund whose individual principal the back end holds: loaded when
''' the wizard opens, walked through page by page, and saved; a required field left empty stops it.
''' A fund with no principal yet gets a new one.
''' </summary>
Public Class FormFundPrincipalTests
    Implements IDisposable

    ''' <summary>
    ''' xUnit constructs the class for each test, so each test gets a new server and starts it after
    ''' writing its own data.
    ''' </summary>
    Private ReadOnly Server As New TestServer

    Public Sub Dispose() Implements IDisposable.Dispose
        Server.Dispose()
    End Sub

    ''' <summary>Opens the wizard of FUND01 from the main window, with its principal P001 loaded.</summary>
    Private Function OpenWizard() As FormFundPrincipal
        ' The permission row names SetFundCode with FUND01, the fund whose principal is written
        ' below.
        Server.WritePermission("FormFundPrincipal", "SetFundCode", "FUND01")
        Server.WriteData("UtilityService", "GetBoBizDate", "2024-03-29")
        Dim Principal As String = "Principal=P001;PrincipalType=Individual;Rank=1;Salutation=Mr;Surname=Tan;Firstname=Ahmad;Gender=Male;MaritalStatus=Single;" &
            "DateOfBirth=1985-06-15;ICNumber=850615105555;Race=Malay;Nationality=Malaysia, Bumiputera;Religion=Islam;Occupation=Clerical;" &
            "SourceOfIncome=Employment;AnnualIncome=RM50,001 to RM100,000;BirthCountry=MY;BirthTown=KL;Tel=0321234567;Email=tan@example.com;" &
            "EmployerName=Bank;EmployerNatureOfBusiness=Banking;EmployerBusinessDetails=Private;EmployerBusinessAddress=1 Jalan Bank;EmployerPostcode=50450;" &
            "EmployerCountry=MY;EmployerState=14;EmployerCity=KL;EmployerDesignation=Clerk;EmployerYearEmployed=5;EmployerContact=0320000000;" &
            "EmployerFax=0320000001;TaxDeclare=Tax resident of Malaysia and do not have tax residency with other countries;RelatedRelationship=Spouse"
        ' The same principal row answers both the lookup by fund and the lookup by fund and
        ' principal.
        Server.WriteRows("CALSAVOTranService", "GetAmlaPrincipalByFundCode", New dsCALSAVOTran.aaDORDAVIOAmlaPrincipalCalsavoDataTable, Principal)
        Server.WriteRows("CALSAVOTranService", "GetAmlaPrincipalByFundCodeAndPrincipal", New dsCALSAVOTran.aaDORDAVIOAmlaPrincipalCalsavoDataTable, Principal)
        Server.WriteRows("CALSAVOTranService", "GetAddressByFundCodeAndPrincipal", New dsCALSAVOTran.aaDORDAVIOAddressCalsavoDataTable,
            "qFundCode=FUND01;Principal=P001;Address=2 Jalan Ampang;PostCode=50450;Country=MY;State=14;City=KL;" &
            "MailingAddress=2 Jalan Ampang;MailingPostCode=50450;MailingCountry=MY;MailingState=14;MailingCity=KL;KWSPCode=K1")
        ' Address and investment criteria rows are written too. No tagging row is written, which
        ' the first test relies on.
        Server.WriteRows("CALSAVOTranService", "GetAmlaInvestmentCriteriaByFundCode", New dsCALSAVOTran.aaDORDAVIOAmlaInvestmentCriteriaCalsavoDataTable,
            "qFundCode=FUND01;InvestmentMandate=Discretionary;InvestmentAmount=250000;CashInvestment=1;OthersInvestment=N/A")
        Server.Start()
        Return Server.OpenScreen("FormFundPrincipal")
    End Function

    Private Shared Sub PressNext(ByVal Wizard As FormFundPrincipal)
        Button(Wizard, "Next >").PerformClick()
    End Sub

    Private Shared Function Button(ByVal Wizard As FormFundPrincipal, ByVal Text As String) As Button
        ' Looks two levels down under the wizard control for a button with the exact text. First
        ' throws if none is found.
        Return Wizard.WizardControl1.Controls.Cast(Of Control).SelectMany(Function(Bar) Bar.Controls.Cast(Of Control)).OfType(Of Button).First(Function(Pressed) Pressed.Text = Text)
    End Function

    <Fact>
    Public Sub TheFundsPrincipalIsLoadedAndSavedThroughTheWizard()
        Dim Wizard = OpenWizard()
        Assert.Equal("P001", Wizard.TxtPrincipal.EditValue)
        ' The loaded Individual principal shows client type 0, with the joint applicant group
        ' disabled.
        Assert.Equal(0, Wizard.CmbClientType.SelectedIndex)
        Assert.False(Wizard.GroupControlJointApplicant.Enabled)

        ' Index 2 of the occupation list is sent as Executive, replacing the loaded Clerical.
        Wizard.CmbOccupation.SelectedIndex = 2
        ' Six Next presses walk the loaded principal from the first page to the completion page.
        For Page As Integer = 1 To 6
            PressNext(Wizard)
        Next
        Assert.Same(Wizard.CompletionWizardPage1, Wizard.WizardControl1.SelectedPage)

        ' Yes to the save confirmation, OK to the saved notice.
        Using Answers As New ModalAnswers(ModalAnswers.Press(DialogResult.Yes), ModalAnswers.Press(DialogResult.OK))
            Button(Wizard, "Finish").PerformClick()
            Assert.Equal({"Save: Confirm Save Amla?", "Saved: Amla's Changes Saved."}, Answers.Text)
        End Using
        ' The principal row goes to UpdateAmlaPrincipal, and the address row, under the same
        ' principal, goes to UpdateAddress.
        Dim Sent As String = Server.Request("UpdateAmlaPrincipal")
        Assert.Contains("<Principal>P001</Principal>", Sent)
        Assert.Contains("<Occupation>Executive</Occupation>", Sent)
        ' AuthorizationToSign is not in the loaded row, yet it is sent as Both To Sign.
        Assert.Contains("<AuthorizationToSign>Both To Sign</AuthorizationToSign>", Sent)
        Assert.Contains("<Principal>P001</Principal>", Server.Request("UpdateAddress"))
        ' the principal had no tagging row yet: one is added for it
        Assert.Contains("<ControlPerson>N/A</ControlPerson>", Server.Request("UpdateAmlaTagging"))
        ' The investment criteria loaded at opening are sent back unchanged.
        Assert.Contains("<InvestmentMandate>Discretionary</InvestmentMandate>", Server.Request("UpdateAmlaInvestmentCriteria"))
    End Sub

    <Fact>
    Public Sub FinishAnsweredNoKeepsTheWizardOpenWithNothingSent()
        Dim Wizard = OpenWizard()
        For Page As Integer = 1 To 6
            PressNext(Wizard)
        Next

        ' No to the confirmation, and no second dialog follows.
        Using Answers As New ModalAnswers(ModalAnswers.Press(DialogResult.No))
            Button(Wizard, "Finish").PerformClick()
            Assert.Equal({"Save: Confirm Save Amla?"}, Answers.Text)
        End Using
        Assert.True(Wizard.Visible)
        Assert.Same(Wizard.CompletionWizardPage1, Wizard.WizardControl1.SelectedPage)
        Assert.DoesNotContain("UpdateAmlaPrincipal", Server.Journal)
    End Sub

    ''' <summary>Gives each named editor of the wizard a value.</summary>
    Private Shared Sub Fill(ByVal Wizard As FormFundPrincipal, ByVal Names As String)
        ' Names are separated by single spaces, and each must match exactly one control anywhere
        ' in the wizard, since Single throws otherwise. Editors whose name starts with dt get the
        ' date 2001-01-01; all others get the string "1".
        For Each Name As String In Names.Split(" "c)
            CType(Wizard.Controls.Find(Name, True).Single(), DevExpress.XtraEditors.BaseEdit).EditValue = If(Name.StartsWith("dt"), CObj(New Date(2001, 1, 1)), "1")
        Next
    End Sub

    <Fact>
    Public Sub BackFromTheInvestmentPageGoesToTheClientTypeChosenLast()
        ' No principal, address or criteria rows are written for FUND02.
        Server.WritePermission("FormFundPrincipal", "SetFundCode", "FUND02")
        Server.Start()
        Dim Wizard As FormFundPrincipal = Server.OpenScreen("FormFundPrincipal")
        ' a corporate principal begun, then an individual one chosen instead
        Wizard.CmbClientType.SelectedIndex = 1
        PressNext(Wizard)
        ' The corporate fields filled here let the first corporate page pass, reaching
        ' PgCorporate2.
        Fill(Wizard, "TxtCorporatePrincipal TxtCorporateName TxtCompanyRegNo TxtNatureOfBusiness dtInceptionDate CmbCorpStatus CmbCorpIncomeSource CmbEntityType TxtContactPerson1 TxtDesignationCP1 TxtCorporateTelephone TxtCorporateEmail")
        PressNext(Wizard)
        Assert.Equal("PgCorporate2", Wizard.WizardControl1.SelectedPage.Name)
        ' Two Backs return to the page where the client type is chosen.
        Button(Wizard, "< Back").PerformClick()
        Button(Wizard, "< Back").PerformClick()
        ' Index 0, the individual type, is chosen after the corporate pages were visited.
        Wizard.CmbClientType.SelectedIndex = 0
        PressNext(Wizard)
        Fill(Wizard, "TxtPrincipal TxtFirstname TxtICPassport CmbGender CmbMaritalStatus CmbRace CMBNationality CmbReligion CmbBirthCountry CmbOccupation cmbSourceIncome CmbAnnualIncome TxtAddress TxtPostcode CmbCountry CmbState CmbCity TxtMailingAddress TxtMailingPostcode CMBMailCountry CmbMailState CmbMailCity")
        PressNext(Wizard)
        Fill(Wizard, "TxtEmployerName TxtEmployerNatureOfBusiness TxtEmployerAddress TxtEmployerPostcode TxtEmployerDesignation TxtEmployerYearEmployed TxtEmployerContact CmbEmployerBusinessDetails CmbEmployerCountry CmbEmployerState CmbEmployerCity CmbTaxDeclare")
        For Page As Integer = 1 To 3
            PressNext(Wizard)
        Next
        Assert.Equal("PgInvestmentCriteria", Wizard.WizardControl1.SelectedPage.Name)

        Button(Wizard, "< Back").PerformClick()
        ' Back goes to the last individual page, not to a corporate page visited earlier.
        Assert.Equal("PgIndividual4", Wizard.WizardControl1.SelectedPage.Name)
    End Sub

    <Fact>
    Public Sub ANewIndividualPrincipalIsAdded()
        Server.WritePermission("FormFundPrincipal", "SetFundCode", "FUND02")
        Server.Start()
        Dim Wizard As FormFundPrincipal = Server.OpenScreen("FormFundPrincipal")
        Wizard.CmbClientType.SelectedIndex = 0
        PressNext(Wizard)
        Fill(Wizard, "TxtPrincipal TxtFirstname TxtICPassport dtDOB CmbGender CmbMaritalStatus CmbRace CMBNationality CmbReligion CmbBirthCountry CmbOccupation cmbSourceIncome CmbAnnualIncome TxtAddress TxtPostcode CmbCountry CmbState CmbCity TxtMailingAddress TxtMailingPostcode CMBMailCountry CmbMailState CmbMailCity TxtKwspCode")
        ' Fill gave TxtPrincipal "1", so the code is set to P002 right after.
        Wizard.TxtPrincipal.EditValue = "P002"
        PressNext(Wizard)
        Fill(Wizard, "TxtEmployerName TxtEmployerNatureOfBusiness TxtEmployerAddress TxtEmployerPostcode TxtEmployerDesignation TxtEmployerYearEmployed TxtEmployerContact TxtEmployerFax CmbEmployerBusinessDetails CmbEmployerCountry CmbEmployerState CmbEmployerCity CmbTaxDeclare CmbEstimatedNetWorth")
        For Page As Integer = 1 To 3
            PressNext(Wizard)
        Next
        Fill(Wizard, "TxtInitialInvesmentAmt")
        Wizard.RadioGroup2.SelectedIndex = 0
        ' Once the amount and option are set, one Next from the investment page reaches the
        ' completion page.
        PressNext(Wizard)
        Assert.Same(Wizard.CompletionWizardPage1, Wizard.WizardControl1.SelectedPage)

        Using Answers As New ModalAnswers(ModalAnswers.Press(DialogResult.Yes), ModalAnswers.Press(DialogResult.OK))
            Button(Wizard, "Finish").PerformClick()
            ' A new principal gets the Added notice, where an existing one gets Saved.
            Assert.Equal({"Save: Confirm Save Amla?", "Added: New AMLA Added."}, Answers.Text)
        End Using
        Dim Sent As String = Server.Request("UpdateAmlaPrincipal")
        Assert.Contains("<Principal>P002</Principal>", Sent)
        ' Surname was never filled, so it is sent as an empty element.
        Assert.Contains("<Surname />", Sent)
    End Sub

    <Fact>
    Public Sub AChoiceWhoseOnlyButtonIsNoDropDownOneOpensItsListByIt()
        ' The wizard of FUND01 is used only to reach the gender choice with the loaded data.
        Dim Wizard = OpenWizard()
        ' The first Next shows the individual page that holds the gender choice.
        PressNext(Wizard)
        ' the designer gives Gender one button, of the Clear kind: a click on it opens the list
        Dim GenderButton As Button = Wizard.CmbGender.Controls.Cast(Of Control).SelectMany(Function(Bar) Bar.Controls.Cast(Of Control)).OfType(Of Button).Single()
        ' The click goes to the middle of that single button.
        ClickAt(GenderButton, New Drawing.Point(GenderButton.Width \ 2, GenderButton.Height \ 2))
        Dim Genders As ListBox = Wizard.CmbGender.PopupWindow.Controls.OfType(Of ListBox)().Single()
        ' Item 1 of the list is Female; the click lands 5 pixels in from its left edge, at its
        ' vertical middle.
        Dim Female As Drawing.Rectangle = Genders.GetItemRectangle(1)
        ClickAt(Genders, New Drawing.Point(Female.Left + 5, Female.Top + Female.Height \ 2))
        Assert.Equal("Female", Wizard.CmbGender.EditValue)
    End Sub

    <Fact>
    Public Sub DeletingAControlPersonDeletesAllTheirTaxRowsOfThePrincipal()
        Server.WritePermission("FormFundPrincipal", "SetFundCode", "FUND03")
        ' FUND03 has one corporate principal, C001, with one control person, CP01.
        Server.WriteRows("CALSAVOTranService", "GetAmlaPrincipalByFundCode", New dsCALSAVOTran.aaDORDAVIOAmlaPrincipalCalsavoDataTable,
            "Principal=C001;PrincipalType=Corporate;CorporateName=Acme;ComRegNo=123-A;NatureOfBusiness=Trading;InceptionDate=2001-01-01;CorporateStatus=Incorporated Outside Malaysia;" &
            "CorporateIncomeSource=Fund raising exercise such as rights issue;EntityType=Company;Department=Finance;TaxDeclare=Tax resident of Malaysia and do not have tax residency with other countries;" &
            "ContactPerson1=Lim;ContactPerson2=Tan;DesignationCP1=CFO;DesignationCP2=CEO;CorporateTel=0321234567;CorporateEmail=acme@example.com")
        Server.WriteRows("CALSAVOTranService", "GetAddressByFundCodeAndPrincipal", New dsCALSAVOTran.aaDORDAVIOAddressCalsavoDataTable,
            "qFundCode=FUND03;Principal=C001;Address=1 Jalan Ampang;PostCode=50450;Country=MY;State=14;City=KL;MailingAddress=1 Jalan Ampang;MailingPostCode=50450;MailingCountry=MY;MailingState=14;MailingCity=KL")
        Dim Person As String = "Principal=C001;ControlPerson=CP01;Surname=Lim;Firstname=Wei"
        Server.WriteRows("CALSAVOTranService", "GetAmlaControlPersonByPrincipal", New dsCALSAVOTran.aaDORDAVIOAmlaControlPersonCalsavoDataTable, Person)
        Server.WriteRows("CALSAVOTranService", "GetAmlaControlPersonByPrincipalAndControlPerson", New dsCALSAVOTran.aaDORDAVIOAmlaControlPersonCalsavoDataTable, Person)
        ' CP01 is tax resident in two countries under C001; another principal has a person of the same code
        Server.WriteRows("CALSAVOTranService", "GetAmlaTaxPayerByControlPerson", New dsCALSAVOTran.aaDORDAVIOAmlaTaxPayerCalsavoDataTable,
            "Principal=C001;ControlPerson=CP01;qCountryID=SG;TIN=S1", "Principal=C001;ControlPerson=CP01;qCountryID=US;TIN=U1", "Principal=C002;ControlPerson=CP01;qCountryID=GB;TIN=G1")
        Server.Start()
        Dim Wizard As FormFundPrincipal = Server.OpenScreen("FormFundPrincipal")
        ' The control person grid shows CP01 as its only row.
        Assert.Equal(1, Wizard.GridViewDT.RowCount)

        Using New ModalAnswers(ModalAnswers.Press(DialogResult.Yes))
            ' Yes confirms the delete of CP01.
            Wizard.btnDeleteDTAlert.PerformClick()
        End Using
        Dim Sent As String = Server.Request("UpdateAmlaTaxPayer")
        ' Deleted rows of a DataSet diffgram appear only in its diffgr:before section, so the text
        ' from that tag on holds the deletions.
        Dim Deleted As String = Sent.Substring(Sent.IndexOf("<diffgr:before>"))
        Assert.Contains("<qCountryID>SG</qCountryID>", Deleted)
        Assert.Contains("<qCountryID>US</qCountryID>", Deleted)
        ' C002's row, for a person of the same code, is not among them, so the deletion is limited
        ' to the principal.
        Assert.DoesNotContain("<Principal>C002</Principal>", Deleted)
    End Sub

    <Fact>
    Public Sub APageWithARequiredFieldLeftEmptyIsRefused()
        Dim Wizard = OpenWizard()
        ' The first Next from the opening page reaches PgIndividual with the loaded names filled.
        PressNext(Wizard)
        Assert.Same(Wizard.PgIndividual, Wizard.WizardControl1.SelectedPage)

        ' Emptying the first name keeps Next on PgIndividual; restoring it lets the page pass to
        ' PgIndividual2.
        Wizard.TxtFirstname.EditValue = ""
        PressNext(Wizard)

        Assert.Same(Wizard.PgIndividual, Wizard.WizardControl1.SelectedPage)
        Wizard.TxtFirstname.EditValue = "Ahmad"
        PressNext(Wizard)
        Assert.Same(Wizard.PgIndividual2, Wizard.WizardControl1.SelectedPage)
    End Sub

End Class
