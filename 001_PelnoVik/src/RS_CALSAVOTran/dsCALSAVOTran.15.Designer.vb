Option Strict Off
Option Explicit On

Namespace RS_CALSAVOTran
Partial Public Class dsCALSAVOTran
    Inherits Global.System.Data.DataSet
    
    Partial Public Class aaDORDAVIOAmlaPrincipalCalsavoDataTable
        Inherits Global.System.Data.TypedTableBase(Of aaDORDAVIOAmlaPrincipalCalsavoRow)
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Private Sub InitClass()
            Me.columnPrincipal = New Global.System.Data.DataColumn("Principal", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnPrincipal)
            Me.columnPrincipalType = New Global.System.Data.DataColumn("PrincipalType", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnPrincipalType)
            Me.columnSalutation = New Global.System.Data.DataColumn("Salutation", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnSalutation)
            Me.columnSurname = New Global.System.Data.DataColumn("Surname", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnSurname)
            Me.columnFirstname = New Global.System.Data.DataColumn("Firstname", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnFirstname)
            Me.columnOthername = New Global.System.Data.DataColumn("Othername", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnOthername)
            Me.columnGender = New Global.System.Data.DataColumn("Gender", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnGender)
            Me.columnMaritalStatus = New Global.System.Data.DataColumn("MaritalStatus", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnMaritalStatus)
            Me.columnRace = New Global.System.Data.DataColumn("Race", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnRace)
            Me.columnNationality = New Global.System.Data.DataColumn("Nationality", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnNationality)
            Me.columnDateOfBirth = New Global.System.Data.DataColumn("DateOfBirth", GetType(Date), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnDateOfBirth)
            Me.columnReligion = New Global.System.Data.DataColumn("Religion", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnReligion)
            Me.columnAnnualIncome = New Global.System.Data.DataColumn("AnnualIncome", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnAnnualIncome)
            Me.columnSourceOfIncome = New Global.System.Data.DataColumn("SourceOfIncome", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnSourceOfIncome)
            Me.columnICNumber = New Global.System.Data.DataColumn("ICNumber", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnICNumber)
            Me.columnOccupation = New Global.System.Data.DataColumn("Occupation", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnOccupation)
            Me.columnTel = New Global.System.Data.DataColumn("Tel", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnTel)
            Me.columnMobile = New Global.System.Data.DataColumn("Mobile", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnMobile)
            Me.columnEmail = New Global.System.Data.DataColumn("Email", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnEmail)
            Me.columnAddress = New Global.System.Data.DataColumn("Address", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnAddress)
            Me.columnPostCode = New Global.System.Data.DataColumn("PostCode", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnPostCode)
            Me.columnCity = New Global.System.Data.DataColumn("City", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCity)
            Me.columnState = New Global.System.Data.DataColumn("State", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnState)
            Me.columnCountry = New Global.System.Data.DataColumn("Country", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCountry)
            Me.columnMailingAddress = New Global.System.Data.DataColumn("MailingAddress", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnMailingAddress)
            Me.columnMailingPostCode = New Global.System.Data.DataColumn("MailingPostCode", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnMailingPostCode)
            Me.columnMailingCity = New Global.System.Data.DataColumn("MailingCity", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnMailingCity)
            Me.columnMailingState = New Global.System.Data.DataColumn("MailingState", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnMailingState)
            Me.columnMailingCountry = New Global.System.Data.DataColumn("MailingCountry", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnMailingCountry)
            Me.columnComRegNo = New Global.System.Data.DataColumn("ComRegNo", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnComRegNo)
            Me.columnCorporateName = New Global.System.Data.DataColumn("CorporateName", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCorporateName)
            Me.columnEntityType = New Global.System.Data.DataColumn("EntityType", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnEntityType)
            Me.columnNatureOfBusiness = New Global.System.Data.DataColumn("NatureOfBusiness", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnNatureOfBusiness)
            Me.columnDepartment = New Global.System.Data.DataColumn("Department", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnDepartment)
            Me.columnInceptionDate = New Global.System.Data.DataColumn("InceptionDate", GetType(Date), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnInceptionDate)
            Me.columnCorporateStatus = New Global.System.Data.DataColumn("CorporateStatus", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCorporateStatus)
            Me.columnCorporateIncomeSource = New Global.System.Data.DataColumn("CorporateIncomeSource", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCorporateIncomeSource)
            Me.columnIncomeTaxNumber = New Global.System.Data.DataColumn("IncomeTaxNumber", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnIncomeTaxNumber)
            Me.columnRisk = New Global.System.Data.DataColumn("Risk", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnRisk)
            Me.columnRelevantLegalName = New Global.System.Data.DataColumn("RelevantLegalName", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnRelevantLegalName)
            Me.columnBirthTown = New Global.System.Data.DataColumn("BirthTown", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnBirthTown)
            Me.columnBirthCountry = New Global.System.Data.DataColumn("BirthCountry", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnBirthCountry)
            Me.columnEmployerName = New Global.System.Data.DataColumn("EmployerName", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnEmployerName)
            Me.columnEmployerNatureOfBusiness = New Global.System.Data.DataColumn("EmployerNatureOfBusiness", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnEmployerNatureOfBusiness)
            Me.columnEmployerBusinessDetails = New Global.System.Data.DataColumn("EmployerBusinessDetails", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnEmployerBusinessDetails)
            Me.columnEmployerBusinessAddress = New Global.System.Data.DataColumn("EmployerBusinessAddress", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnEmployerBusinessAddress)
            Me.columnEmployerPostcode = New Global.System.Data.DataColumn("EmployerPostcode", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnEmployerPostcode)
            Me.columnEmployerCountry = New Global.System.Data.DataColumn("EmployerCountry", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnEmployerCountry)
            Me.columnEmployerState = New Global.System.Data.DataColumn("EmployerState", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnEmployerState)
            Me.columnEmployerCity = New Global.System.Data.DataColumn("EmployerCity", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnEmployerCity)
            Me.columnEmployerDesignation = New Global.System.Data.DataColumn("EmployerDesignation", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnEmployerDesignation)
            Me.columnEmployerYearEmployed = New Global.System.Data.DataColumn("EmployerYearEmployed", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnEmployerYearEmployed)
            Me.columnEmployerContact = New Global.System.Data.DataColumn("EmployerContact", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnEmployerContact)
            Me.columnEmployerFax = New Global.System.Data.DataColumn("EmployerFax", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnEmployerFax)
            Me.columnTaxDeclare = New Global.System.Data.DataColumn("TaxDeclare", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnTaxDeclare)
            Me.columnEstimatedNetWorth = New Global.System.Data.DataColumn("EstimatedNetWorth", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnEstimatedNetWorth)
            Me.columnAuthorizationToSign = New Global.System.Data.DataColumn("AuthorizationToSign", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnAuthorizationToSign)
            Me.columnRelatedName = New Global.System.Data.DataColumn("RelatedName", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnRelatedName)
            Me.columnRelatedRelationship = New Global.System.Data.DataColumn("RelatedRelationship", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnRelatedRelationship)
            Me.columnRank = New Global.System.Data.DataColumn("Rank", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnRank)
            Me.columnContactPerson1 = New Global.System.Data.DataColumn("ContactPerson1", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnContactPerson1)
            Me.columnDesignationCP1 = New Global.System.Data.DataColumn("DesignationCP1", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnDesignationCP1)
            Me.columnContactPerson2 = New Global.System.Data.DataColumn("ContactPerson2", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnContactPerson2)
            Me.columnDesignationCP2 = New Global.System.Data.DataColumn("DesignationCP2", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnDesignationCP2)
            Me.columnCorporateTel = New Global.System.Data.DataColumn("CorporateTel", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCorporateTel)
            Me.columnCorporateEmail = New Global.System.Data.DataColumn("CorporateEmail", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCorporateEmail)
            Me.columnSecondIdentifierID = New Global.System.Data.DataColumn("SecondIdentifierID", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnSecondIdentifierID)
            Me.columnSecondIdentifierMaturityDT = New Global.System.Data.DataColumn("SecondIdentifierMaturityDT", GetType(Date), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnSecondIdentifierMaturityDT)
            Me.columnClientStatus = New Global.System.Data.DataColumn("ClientStatus", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnClientStatus)
            Me.columnAutoEmail = New Global.System.Data.DataColumn("AutoEmail", GetType(Short), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnAutoEmail)
            Me.columnEPFIslamic = New Global.System.Data.DataColumn("EPFIslamic", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnEPFIslamic)
            Me.columnEPFIslamicEffectiveDate = New Global.System.Data.DataColumn("EPFIslamicEffectiveDate", GetType(Date), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnEPFIslamicEffectiveDate)
            Me.columnRelatedOrNot = New Global.System.Data.DataColumn("RelatedOrNot", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnRelatedOrNot)
            Me.columnTContactPerson = New Global.System.Data.DataColumn("TContactPerson", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnTContactPerson)
            Me.columnTDesignation = New Global.System.Data.DataColumn("TDesignation", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnTDesignation)
            Me.columnTICNumber = New Global.System.Data.DataColumn("TICNumber", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnTICNumber)
            Me.columnTTel = New Global.System.Data.DataColumn("TTel", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnTTel)
            Me.columnTMobile = New Global.System.Data.DataColumn("TMobile", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnTMobile)
            Me.columnTEmail = New Global.System.Data.DataColumn("TEmail", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnTEmail)
            Me.columnTSecContactPerson = New Global.System.Data.DataColumn("TSecContactPerson", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnTSecContactPerson)
            Me.columnTSecDesignation = New Global.System.Data.DataColumn("TSecDesignation", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnTSecDesignation)
            Me.columnTSecICNumber = New Global.System.Data.DataColumn("TSecICNumber", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnTSecICNumber)
            Me.columnTSecTel = New Global.System.Data.DataColumn("TSecTel", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnTSecTel)
            Me.columnTSecMobile = New Global.System.Data.DataColumn("TSecMobile", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnTSecMobile)
            Me.columnTSecEmail = New Global.System.Data.DataColumn("TSecEmail", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnTSecEmail)
            Me.columnqCompanyID = New Global.System.Data.DataColumn("qCompanyID", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnqCompanyID)
            Me.columnLastKeyInBy = New Global.System.Data.DataColumn("LastKeyInBy", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnLastKeyInBy)
            Me.columnLastKeyInDate = New Global.System.Data.DataColumn("LastKeyInDate", GetType(Date), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnLastKeyInDate)
            Me.columnCoolingCount = New Global.System.Data.DataColumn("CoolingCount", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCoolingCount)
            Me.columnDomesticBorrow = New Global.System.Data.DataColumn("DomesticBorrow", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnDomesticBorrow)
            Me.columnSourceOfFund = New Global.System.Data.DataColumn("SourceOfFund", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnSourceOfFund)
            Me.columnAuthorizedCapital = New Global.System.Data.DataColumn("AuthorizedCapital", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnAuthorizedCapital)
            Me.columnPaidUpCapital = New Global.System.Data.DataColumn("PaidUpCapital", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnPaidUpCapital)
            Me.columnMResidenceType = New Global.System.Data.DataColumn("MResidenceType", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnMResidenceType)
            Me.columnNoOfDependent = New Global.System.Data.DataColumn("NoOfDependent", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnNoOfDependent)
            Me.columnEducationLevel = New Global.System.Data.DataColumn("EducationLevel", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnEducationLevel)
            Me.columnIsVulnerable = New Global.System.Data.DataColumn("IsVulnerable", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnIsVulnerable)
            Me.columnClientTier = New Global.System.Data.DataColumn("ClientTier", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnClientTier)
            Me.Constraints.Add(New Global.System.Data.UniqueConstraint("Constraint1", New Global.System.Data.DataColumn() {Me.columnPrincipal}, true))
            Me.columnPrincipal.AllowDBNull = false
            Me.columnPrincipal.Unique = true
            Me.columnPrincipal.MaxLength = 15
            Me.columnPrincipalType.AllowDBNull = false
            Me.columnPrincipalType.MaxLength = 35
            Me.columnSalutation.AllowDBNull = false
            Me.columnSalutation.MaxLength = 50
            Me.columnSurname.AllowDBNull = false
            Me.columnSurname.MaxLength = 50
            Me.columnFirstname.AllowDBNull = false
            Me.columnFirstname.MaxLength = 350
            Me.columnOthername.AllowDBNull = false
            Me.columnOthername.MaxLength = 50
            Me.columnGender.AllowDBNull = false
            Me.columnGender.MaxLength = 10
            Me.columnMaritalStatus.AllowDBNull = false
            Me.columnMaritalStatus.MaxLength = 10
            Me.columnRace.AllowDBNull = false
            Me.columnRace.MaxLength = 50
            Me.columnNationality.AllowDBNull = false
            Me.columnNationality.MaxLength = 30
            Me.columnDateOfBirth.AllowDBNull = false
            Me.columnReligion.AllowDBNull = false
            Me.columnReligion.MaxLength = 20
            Me.columnAnnualIncome.AllowDBNull = false
            Me.columnAnnualIncome.MaxLength = 50
            Me.columnSourceOfIncome.AllowDBNull = false
            Me.columnSourceOfIncome.MaxLength = 200
            Me.columnICNumber.AllowDBNull = false
            Me.columnICNumber.MaxLength = 15
            Me.columnOccupation.AllowDBNull = false
            Me.columnOccupation.MaxLength = 50
            Me.columnTel.AllowDBNull = false
            Me.columnTel.MaxLength = 15
            Me.columnMobile.AllowDBNull = false
            Me.columnMobile.MaxLength = 15
            Me.columnEmail.AllowDBNull = false
            Me.columnEmail.MaxLength = 128
            Me.columnAddress.AllowDBNull = false
            Me.columnAddress.MaxLength = 350
            Me.columnPostCode.AllowDBNull = false
            Me.columnPostCode.MaxLength = 10
            Me.columnCity.AllowDBNull = false
            Me.columnCity.MaxLength = 200
            Me.columnState.AllowDBNull = false
            Me.columnState.MaxLength = 200
            Me.columnCountry.AllowDBNull = false
            Me.columnCountry.MaxLength = 2
            Me.columnMailingAddress.AllowDBNull = false
            Me.columnMailingAddress.MaxLength = 350
            Me.columnMailingPostCode.AllowDBNull = false
            Me.columnMailingPostCode.MaxLength = 10
            Me.columnMailingCity.AllowDBNull = false
            Me.columnMailingCity.MaxLength = 200
            Me.columnMailingState.AllowDBNull = false
            Me.columnMailingState.MaxLength = 200
            Me.columnMailingCountry.AllowDBNull = false
            Me.columnMailingCountry.MaxLength = 2
            Me.columnComRegNo.AllowDBNull = false
            Me.columnComRegNo.MaxLength = 50
            Me.columnCorporateName.AllowDBNull = false
            Me.columnCorporateName.MaxLength = 150
            Me.columnEntityType.AllowDBNull = false
            Me.columnEntityType.MaxLength = 150
            Me.columnNatureOfBusiness.AllowDBNull = false
            Me.columnNatureOfBusiness.MaxLength = 200
            Me.columnDepartment.AllowDBNull = false
            Me.columnDepartment.MaxLength = 50
            Me.columnInceptionDate.AllowDBNull = false
            Me.columnCorporateStatus.AllowDBNull = false
            Me.columnCorporateStatus.MaxLength = 100
            Me.columnCorporateIncomeSource.AllowDBNull = false
            Me.columnCorporateIncomeSource.MaxLength = 100
            Me.columnIncomeTaxNumber.AllowDBNull = false
            Me.columnIncomeTaxNumber.MaxLength = 25
            Me.columnRisk.AllowDBNull = false
            Me.columnRisk.MaxLength = 15
            Me.columnRelevantLegalName.AllowDBNull = false
            Me.columnRelevantLegalName.MaxLength = 500
            Me.columnBirthTown.AllowDBNull = false
            Me.columnBirthTown.MaxLength = 500
            Me.columnBirthCountry.AllowDBNull = false
            Me.columnBirthCountry.MaxLength = 2
            Me.columnEmployerName.AllowDBNull = false
            Me.columnEmployerName.MaxLength = 150
            Me.columnEmployerNatureOfBusiness.AllowDBNull = false
            Me.columnEmployerNatureOfBusiness.MaxLength = 200
            Me.columnEmployerBusinessDetails.AllowDBNull = false
            Me.columnEmployerBusinessDetails.MaxLength = 50
            Me.columnEmployerBusinessAddress.AllowDBNull = false
            Me.columnEmployerBusinessAddress.MaxLength = 150
            Me.columnEmployerPostcode.AllowDBNull = false
            Me.columnEmployerPostcode.MaxLength = 10
            Me.columnEmployerCountry.AllowDBNull = false
            Me.columnEmployerCountry.MaxLength = 2
            Me.columnEmployerState.AllowDBNull = false
            Me.columnEmployerState.MaxLength = 200
            Me.columnEmployerCity.AllowDBNull = false
            Me.columnEmployerCity.MaxLength = 200
            Me.columnEmployerDesignation.AllowDBNull = false
            Me.columnEmployerDesignation.MaxLength = 50
            Me.columnEmployerYearEmployed.AllowDBNull = false
            Me.columnEmployerYearEmployed.MaxLength = 50
            Me.columnEmployerContact.AllowDBNull = false
            Me.columnEmployerContact.MaxLength = 15
            Me.columnEmployerFax.AllowDBNull = false
            Me.columnEmployerFax.MaxLength = 15
            Me.columnTaxDeclare.AllowDBNull = false
            Me.columnTaxDeclare.MaxLength = 150
            Me.columnEstimatedNetWorth.AllowDBNull = false
            Me.columnEstimatedNetWorth.MaxLength = 50
            Me.columnAuthorizationToSign.AllowDBNull = false
            Me.columnAuthorizationToSign.MaxLength = 50
            Me.columnRelatedName.AllowDBNull = false
            Me.columnRelatedName.MaxLength = 150
            Me.columnRelatedRelationship.AllowDBNull = false
            Me.columnRelatedRelationship.MaxLength = 50
            Me.columnRank.AllowDBNull = false
            Me.columnContactPerson1.AllowDBNull = false
            Me.columnContactPerson1.MaxLength = 350
            Me.columnDesignationCP1.AllowDBNull = false
            Me.columnDesignationCP1.MaxLength = 150
            Me.columnContactPerson2.AllowDBNull = false
            Me.columnContactPerson2.MaxLength = 350
            Me.columnDesignationCP2.AllowDBNull = false
            Me.columnDesignationCP2.MaxLength = 150
            Me.columnCorporateTel.AllowDBNull = false
            Me.columnCorporateTel.MaxLength = 15
            Me.columnCorporateEmail.AllowDBNull = false
            Me.columnCorporateEmail.MaxLength = 128
            Me.columnSecondIdentifierID.AllowDBNull = false
            Me.columnSecondIdentifierID.MaxLength = 150
            Me.columnSecondIdentifierMaturityDT.AllowDBNull = false
            Me.columnClientStatus.AllowDBNull = false
            Me.columnClientStatus.MaxLength = 2
            Me.columnAutoEmail.AllowDBNull = false
            Me.columnEPFIslamic.AllowDBNull = false
            Me.columnEPFIslamicEffectiveDate.AllowDBNull = false
            Me.columnRelatedOrNot.AllowDBNull = false
            Me.columnTContactPerson.AllowDBNull = false
            Me.columnTContactPerson.MaxLength = 100
            Me.columnTDesignation.AllowDBNull = false
            Me.columnTDesignation.MaxLength = 100
            Me.columnTICNumber.AllowDBNull = false
            Me.columnTICNumber.MaxLength = 15
            Me.columnTTel.AllowDBNull = false
            Me.columnTTel.MaxLength = 64
            Me.columnTMobile.AllowDBNull = false
            Me.columnTMobile.MaxLength = 64
            Me.columnTEmail.AllowDBNull = false
            Me.columnTEmail.MaxLength = 50
            Me.columnTSecContactPerson.AllowDBNull = false
            Me.columnTSecContactPerson.MaxLength = 100
            Me.columnTSecDesignation.AllowDBNull = false
            Me.columnTSecDesignation.MaxLength = 100
            Me.columnTSecICNumber.AllowDBNull = false
            Me.columnTSecICNumber.MaxLength = 15
            Me.columnTSecTel.AllowDBNull = false
            Me.columnTSecTel.MaxLength = 64
            Me.columnTSecMobile.AllowDBNull = false
            Me.columnTSecMobile.MaxLength = 64
            Me.columnTSecEmail.AllowDBNull = false
            Me.columnTSecEmail.MaxLength = 50
            Me.columnqCompanyID.AllowDBNull = false
            Me.columnqCompanyID.MaxLength = 5
            Me.columnLastKeyInBy.AllowDBNull = false
            Me.columnLastKeyInBy.MaxLength = 15
            Me.columnLastKeyInDate.AllowDBNull = false
            Me.columnCoolingCount.AllowDBNull = false
            Me.columnDomesticBorrow.AllowDBNull = false
            Me.columnDomesticBorrow.MaxLength = 50
            Me.columnSourceOfFund.AllowDBNull = false
            Me.columnSourceOfFund.MaxLength = 200
            Me.columnAuthorizedCapital.AllowDBNull = false
            Me.columnAuthorizedCapital.MaxLength = 120
            Me.columnPaidUpCapital.AllowDBNull = false
            Me.columnPaidUpCapital.MaxLength = 120
            Me.columnMResidenceType.AllowDBNull = false
            Me.columnMResidenceType.MaxLength = 50
            Me.columnNoOfDependent.AllowDBNull = false
            Me.columnNoOfDependent.MaxLength = 30
            Me.columnEducationLevel.AllowDBNull = false
            Me.columnEducationLevel.MaxLength = 300
            Me.columnIsVulnerable.AllowDBNull = false
            Me.columnClientTier.AllowDBNull = false
            Me.columnClientTier.MaxLength = 20
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function NewaaDORDAVIOAmlaPrincipalCalsavoRow() As aaDORDAVIOAmlaPrincipalCalsavoRow
            Return CType(Me.NewRow,aaDORDAVIOAmlaPrincipalCalsavoRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            Return New aaDORDAVIOAmlaPrincipalCalsavoRow(builder)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(aaDORDAVIOAmlaPrincipalCalsavoRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Protected Overrides Sub OnRowChanged(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanged(e)
            If (Not (Me.aaDORDAVIOAmlaPrincipalCalsavoRowChangedEvent) Is Nothing) Then
                RaiseEvent aaDORDAVIOAmlaPrincipalCalsavoRowChanged(Me, New aaDORDAVIOAmlaPrincipalCalsavoRowChangeEvent(CType(e.Row,aaDORDAVIOAmlaPrincipalCalsavoRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Protected Overrides Sub OnRowChanging(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanging(e)
            If (Not (Me.aaDORDAVIOAmlaPrincipalCalsavoRowChangingEvent) Is Nothing) Then
                RaiseEvent aaDORDAVIOAmlaPrincipalCalsavoRowChanging(Me, New aaDORDAVIOAmlaPrincipalCalsavoRowChangeEvent(CType(e.Row,aaDORDAVIOAmlaPrincipalCalsavoRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Protected Overrides Sub OnRowDeleted(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleted(e)
            If (Not (Me.aaDORDAVIOAmlaPrincipalCalsavoRowDeletedEvent) Is Nothing) Then
                RaiseEvent aaDORDAVIOAmlaPrincipalCalsavoRowDeleted(Me, New aaDORDAVIOAmlaPrincipalCalsavoRowChangeEvent(CType(e.Row,aaDORDAVIOAmlaPrincipalCalsavoRow), e.Action))
            End If
        End Sub
        
    End Class
    
End Class
End Namespace
