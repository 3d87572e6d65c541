' Binds each strongly typed column field of the principal table to the DataColumn already
' registered under the matching name in the table's inherited Columns collection. InitVars only
' reads from that collection: it creates, removes and reorders no columns, so column ordinals and
' data types come from whatever built the columns. Each of the ninety-eight assignments is an
' independent name lookup, so their order has no effect. The fields end up holding references to
' the same DataColumn objects the table owns, not separate copies.
Option Strict Off
Option Explicit On

Imports System
Imports System.Data
Imports System.Diagnostics
Imports System.Xml.Serialization

Namespace RS_CALSAVOTran
    
    Partial Public Class dsCALSAVOTran
        Inherits Global.System.Data.DataSet
        
        Partial Public Class aaDORDAVIOAmlaPrincipalCalsavoDataTable
            Inherits Global.System.Data.TypedTableBase(Of aaDORDAVIOAmlaPrincipalCalsavoRow)
            
            ''' <summary>
            ''' Marked as non-user code so debuggers step over it by default. The method is Friend,
            ''' so only code in the same assembly can call it to refresh these fields.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Friend Sub InitVars()
                ' The string passed to the indexer must match a registered column name.
                ' DataColumnCollection returns Nothing for a name it cannot find, so a mismatch
                ' leaves the field Nothing instead of raising an error here. The failure then
                ' surfaces only when that field is later dereferenced.
                Me.columnPrincipal = MyBase.Columns("Principal")
                Me.columnPrincipalType = MyBase.Columns("PrincipalType")
                Me.columnSalutation = MyBase.Columns("Salutation")
                Me.columnSurname = MyBase.Columns("Surname")
                Me.columnFirstname = MyBase.Columns("Firstname")
                Me.columnOthername = MyBase.Columns("Othername")
                Me.columnGender = MyBase.Columns("Gender")
                Me.columnMaritalStatus = MyBase.Columns("MaritalStatus")
                Me.columnRace = MyBase.Columns("Race")
                Me.columnNationality = MyBase.Columns("Nationality")
                ' Each lookup is by name, not position, so moving a column within the collection
                ' does not disturb these bindings. Renaming a column does, and the literal here
                ' must change with it.
                Me.columnDateOfBirth = MyBase.Columns("DateOfBirth")
                Me.columnReligion = MyBase.Columns("Religion")
                Me.columnAnnualIncome = MyBase.Columns("AnnualIncome")
                Me.columnSourceOfIncome = MyBase.Columns("SourceOfIncome")
                Me.columnICNumber = MyBase.Columns("ICNumber")
                Me.columnOccupation = MyBase.Columns("Occupation")
                Me.columnTel = MyBase.Columns("Tel")
                Me.columnMobile = MyBase.Columns("Mobile")
                Me.columnEmail = MyBase.Columns("Email")
                Me.columnAddress = MyBase.Columns("Address")
                Me.columnPostCode = MyBase.Columns("PostCode")
                Me.columnCity = MyBase.Columns("City")
                Me.columnState = MyBase.Columns("State")
                Me.columnCountry = MyBase.Columns("Country")
                ' The mailing fields are bound to their own columns, separate from the Address
                ' group above, so each row keeps the two sets of values independently.
                Me.columnMailingAddress = MyBase.Columns("MailingAddress")
                Me.columnMailingPostCode = MyBase.Columns("MailingPostCode")
                Me.columnMailingCity = MyBase.Columns("MailingCity")
                Me.columnMailingState = MyBase.Columns("MailingState")
                Me.columnMailingCountry = MyBase.Columns("MailingCountry")
                Me.columnComRegNo = MyBase.Columns("ComRegNo")
                Me.columnCorporateName = MyBase.Columns("CorporateName")
                Me.columnEntityType = MyBase.Columns("EntityType")
                Me.columnNatureOfBusiness = MyBase.Columns("NatureOfBusiness")
                Me.columnDepartment = MyBase.Columns("Department")
                ' If the table has no columns at all, every lookup returns Nothing and all fields
                ' end up Nothing. The method itself still completes without error, so an empty
                ' schema is not caught at this point.
                Me.columnInceptionDate = MyBase.Columns("InceptionDate")
                Me.columnCorporateStatus = MyBase.Columns("CorporateStatus")
                Me.columnCorporateIncomeSource = MyBase.Columns("CorporateIncomeSource")
                Me.columnIncomeTaxNumber = MyBase.Columns("IncomeTaxNumber")
                Me.columnRisk = MyBase.Columns("Risk")
                Me.columnRelevantLegalName = MyBase.Columns("RelevantLegalName")
                Me.columnBirthTown = MyBase.Columns("BirthTown")
                Me.columnBirthCountry = MyBase.Columns("BirthCountry")
                Me.columnEmployerName = MyBase.Columns("EmployerName")
                Me.columnEmployerNatureOfBusiness = MyBase.Columns("EmployerNatureOfBusiness")
                Me.columnEmployerBusinessDetails = MyBase.Columns("EmployerBusinessDetails")
                Me.columnEmployerBusinessAddress = MyBase.Columns("EmployerBusinessAddress")
                Me.columnEmployerPostcode = MyBase.Columns("EmployerPostcode")
                Me.columnEmployerCountry = MyBase.Columns("EmployerCountry")
                Me.columnEmployerState = MyBase.Columns("EmployerState")
                Me.columnEmployerCity = MyBase.Columns("EmployerCity")
                Me.columnEmployerDesignation = MyBase.Columns("EmployerDesignation")
                Me.columnEmployerYearEmployed = MyBase.Columns("EmployerYearEmployed")
                Me.columnEmployerContact = MyBase.Columns("EmployerContact")
                Me.columnEmployerFax = MyBase.Columns("EmployerFax")
                ' Lookups here do not check the column's data type. A column with the right name
                ' but a different type is still bound, and any mismatch appears only when values
                ' are read through typed code.
                Me.columnTaxDeclare = MyBase.Columns("TaxDeclare")
                Me.columnEstimatedNetWorth = MyBase.Columns("EstimatedNetWorth")
                Me.columnAuthorizationToSign = MyBase.Columns("AuthorizationToSign")
                Me.columnRelatedName = MyBase.Columns("RelatedName")
                Me.columnRelatedRelationship = MyBase.Columns("RelatedRelationship")
                Me.columnRank = MyBase.Columns("Rank")
                Me.columnContactPerson1 = MyBase.Columns("ContactPerson1")
                Me.columnDesignationCP1 = MyBase.Columns("DesignationCP1")
                Me.columnContactPerson2 = MyBase.Columns("ContactPerson2")
                Me.columnDesignationCP2 = MyBase.Columns("DesignationCP2")
                Me.columnCorporateTel = MyBase.Columns("CorporateTel")
                Me.columnCorporateEmail = MyBase.Columns("CorporateEmail")
                Me.columnSecondIdentifierID = MyBase.Columns("SecondIdentifierID")
                Me.columnSecondIdentifierMaturityDT = MyBase.Columns("SecondIdentifierMaturityDT")
                Me.columnClientStatus = MyBase.Columns("ClientStatus")
                Me.columnAutoEmail = MyBase.Columns("AutoEmail")
                Me.columnEPFIslamic = MyBase.Columns("EPFIslamic")
                Me.columnEPFIslamicEffectiveDate = MyBase.Columns("EPFIslamicEffectiveDate")
                Me.columnRelatedOrNot = MyBase.Columns("RelatedOrNot")
                ' The T-prefixed and TSec-prefixed names are used as they stand. Each pair, such
                ' as TTel and TSecTel, maps to two separate columns, so they must not be merged
                ' when editing this list.
                Me.columnTContactPerson = MyBase.Columns("TContactPerson")
                Me.columnTDesignation = MyBase.Columns("TDesignation")
                Me.columnTICNumber = MyBase.Columns("TICNumber")
                Me.columnTTel = MyBase.Columns("TTel")
                Me.columnTMobile = MyBase.Columns("TMobile")
                Me.columnTEmail = MyBase.Columns("TEmail")
                Me.columnTSecContactPerson = MyBase.Columns("TSecContactPerson")
                Me.columnTSecDesignation = MyBase.Columns("TSecDesignation")
                Me.columnTSecICNumber = MyBase.Columns("TSecICNumber")
                Me.columnTSecTel = MyBase.Columns("TSecTel")
                Me.columnTSecMobile = MyBase.Columns("TSecMobile")
                Me.columnTSecEmail = MyBase.Columns("TSecEmail")
                Me.columnqCompanyID = MyBase.Columns("qCompanyID")
                ' LastKeyInBy and LastKeyInDate are bound like any other column. This method only
                ' captures the references and sets no values on them.
                Me.columnLastKeyInBy = MyBase.Columns("LastKeyInBy")
                Me.columnLastKeyInDate = MyBase.Columns("LastKeyInDate")
                Me.columnCoolingCount = MyBase.Columns("CoolingCount")
                Me.columnDomesticBorrow = MyBase.Columns("DomesticBorrow")
                Me.columnSourceOfFund = MyBase.Columns("SourceOfFund")
                Me.columnAuthorizedCapital = MyBase.Columns("AuthorizedCapital")
                Me.columnPaidUpCapital = MyBase.Columns("PaidUpCapital")
                Me.columnMResidenceType = MyBase.Columns("MResidenceType")
                Me.columnNoOfDependent = MyBase.Columns("NoOfDependent")
                Me.columnEducationLevel = MyBase.Columns("EducationLevel")
                Me.columnIsVulnerable = MyBase.Columns("IsVulnerable")
                ' ClientTier is the last binding. When a column is added to the table, typed
                ' access can reach it only if a matching field and an assignment like this one
                ' also exist, and nothing in this method will detect the omission.
                Me.columnClientTier = MyBase.Columns("ClientTier")
            End Sub
            
        End Class
        
    End Class
    
End Namespace
