Namespace RS_CALSAVOTran
Partial Public Class dsCALSAVOTran
    Inherits Global.System.Data.DataSet
    
    Partial Public Class aaDORDAVIOAmlaPrincipalCalsavoDataTable
        Inherits Global.System.Data.TypedTableBase(Of aaDORDAVIOAmlaPrincipalCalsavoRow)
        
        Private columnEmployerContact As Global.System.Data.DataColumn
        
        Private columnEmployerFax As Global.System.Data.DataColumn
        
        Private columnTaxDeclare As Global.System.Data.DataColumn
        
        Private columnEstimatedNetWorth As Global.System.Data.DataColumn
        
        Private columnAuthorizationToSign As Global.System.Data.DataColumn
        
        Private columnRelatedName As Global.System.Data.DataColumn
        
        Private columnRelatedRelationship As Global.System.Data.DataColumn
        
        Private columnRank As Global.System.Data.DataColumn
        
        Private columnContactPerson1 As Global.System.Data.DataColumn
        
        Private columnDesignationCP1 As Global.System.Data.DataColumn
        
        Private columnContactPerson2 As Global.System.Data.DataColumn
        
        Private columnDesignationCP2 As Global.System.Data.DataColumn
        
        Private columnCorporateTel As Global.System.Data.DataColumn
        
        Private columnCorporateEmail As Global.System.Data.DataColumn
        
        Private columnSecondIdentifierID As Global.System.Data.DataColumn
        
        Private columnSecondIdentifierMaturityDT As Global.System.Data.DataColumn
        
        Private columnClientStatus As Global.System.Data.DataColumn
        
        Private columnAutoEmail As Global.System.Data.DataColumn
        
        Private columnEPFIslamic As Global.System.Data.DataColumn
        
        Private columnEPFIslamicEffectiveDate As Global.System.Data.DataColumn
        
        Private columnRelatedOrNot As Global.System.Data.DataColumn
        
        Private columnTContactPerson As Global.System.Data.DataColumn
        
        Private columnTDesignation As Global.System.Data.DataColumn
        
        Private columnTICNumber As Global.System.Data.DataColumn
        
        Private columnTTel As Global.System.Data.DataColumn
        
        Private columnTMobile As Global.System.Data.DataColumn
        
        Private columnTEmail As Global.System.Data.DataColumn
        
        Private columnTSecContactPerson As Global.System.Data.DataColumn
        
        Private columnTSecDesignation As Global.System.Data.DataColumn
        
        Private columnTSecICNumber As Global.System.Data.DataColumn
        
        Private columnTSecTel As Global.System.Data.DataColumn
        
        Private columnTSecMobile As Global.System.Data.DataColumn
        
        Private columnTSecEmail As Global.System.Data.DataColumn
        
        Private columnqCompanyID As Global.System.Data.DataColumn
        
        Private columnLastKeyInBy As Global.System.Data.DataColumn
        
        Private columnLastKeyInDate As Global.System.Data.DataColumn
        
        Private columnCoolingCount As Global.System.Data.DataColumn
        
        Private columnDomesticBorrow As Global.System.Data.DataColumn
        
        Private columnSourceOfFund As Global.System.Data.DataColumn
        
        Private columnAuthorizedCapital As Global.System.Data.DataColumn
        
        Private columnPaidUpCapital As Global.System.Data.DataColumn
        
        Private columnMResidenceType As Global.System.Data.DataColumn
        
        Private columnNoOfDependent As Global.System.Data.DataColumn
        
        Private columnEducationLevel As Global.System.Data.DataColumn
        
        Private columnIsVulnerable As Global.System.Data.DataColumn
        
        Private columnClientTier As Global.System.Data.DataColumn
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property EmployerContactColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnEmployerContact
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property EmployerFaxColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnEmployerFax
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property TaxDeclareColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnTaxDeclare
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property EstimatedNetWorthColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnEstimatedNetWorth
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property AuthorizationToSignColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnAuthorizationToSign
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property RelatedNameColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnRelatedName
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property RelatedRelationshipColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnRelatedRelationship
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property RankColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnRank
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property ContactPerson1Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnContactPerson1
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property DesignationCP1Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnDesignationCP1
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property ContactPerson2Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnContactPerson2
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property DesignationCP2Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnDesignationCP2
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property CorporateTelColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnCorporateTel
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property CorporateEmailColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnCorporateEmail
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property SecondIdentifierIDColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnSecondIdentifierID
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property SecondIdentifierMaturityDTColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnSecondIdentifierMaturityDT
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property ClientStatusColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnClientStatus
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property AutoEmailColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnAutoEmail
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property EPFIslamicColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnEPFIslamic
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property EPFIslamicEffectiveDateColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnEPFIslamicEffectiveDate
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property RelatedOrNotColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnRelatedOrNot
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property TContactPersonColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnTContactPerson
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property TDesignationColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnTDesignation
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property TICNumberColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnTICNumber
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property TTelColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnTTel
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property TMobileColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnTMobile
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property TEmailColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnTEmail
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property TSecContactPersonColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnTSecContactPerson
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property TSecDesignationColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnTSecDesignation
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property TSecICNumberColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnTSecICNumber
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property TSecTelColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnTSecTel
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property TSecMobileColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnTSecMobile
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property TSecEmailColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnTSecEmail
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property qCompanyIDColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnqCompanyID
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property LastKeyInByColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnLastKeyInBy
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property LastKeyInDateColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnLastKeyInDate
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property CoolingCountColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnCoolingCount
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property DomesticBorrowColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnDomesticBorrow
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property SourceOfFundColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnSourceOfFund
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property AuthorizedCapitalColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnAuthorizedCapital
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property PaidUpCapitalColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnPaidUpCapital
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property MResidenceTypeColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnMResidenceType
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property NoOfDependentColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnNoOfDependent
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property EducationLevelColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnEducationLevel
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property IsVulnerableColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnIsVulnerable
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property ClientTierColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnClientTier
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0"),  _
         Global.System.ComponentModel.Browsable(false)>  _
        Public ReadOnly Property Count() As Integer
            Get
                Return Me.Rows.Count
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Default ReadOnly Property Item(ByVal index As Integer) As aaDORDAVIOAmlaPrincipalCalsavoRow
            Get
                Return CType(Me.Rows(index),aaDORDAVIOAmlaPrincipalCalsavoRow)
            End Get
        End Property
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Event aaDORDAVIOAmlaPrincipalCalsavoRowChanging As aaDORDAVIOAmlaPrincipalCalsavoRowChangeEventHandler
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Event aaDORDAVIOAmlaPrincipalCalsavoRowChanged As aaDORDAVIOAmlaPrincipalCalsavoRowChangeEventHandler
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Event aaDORDAVIOAmlaPrincipalCalsavoRowDeleting As aaDORDAVIOAmlaPrincipalCalsavoRowChangeEventHandler
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Event aaDORDAVIOAmlaPrincipalCalsavoRowDeleted As aaDORDAVIOAmlaPrincipalCalsavoRowChangeEventHandler
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Overloads Sub AddaaDORDAVIOAmlaPrincipalCalsavoRow(ByVal row As aaDORDAVIOAmlaPrincipalCalsavoRow)
            Me.Rows.Add(row)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Overloads Function AddaaDORDAVIOAmlaPrincipalCalsavoRow( _
                    ByVal Principal As String,  _
                    ByVal PrincipalType As String,  _
                    ByVal Salutation As String,  _
                    ByVal Surname As String,  _
                    ByVal Firstname As String,  _
                    ByVal Othername As String,  _
                    ByVal Gender As String,  _
                    ByVal MaritalStatus As String,  _
                    ByVal Race As String,  _
                    ByVal Nationality As String,  _
                    ByVal DateOfBirth As Date,  _
                    ByVal Religion As String,  _
                    ByVal AnnualIncome As String,  _
                    ByVal SourceOfIncome As String,  _
                    ByVal ICNumber As String,  _
                    ByVal Occupation As String,  _
                    ByVal Tel As String,  _
                    ByVal Mobile As String,  _
                    ByVal Email As String,  _
                    ByVal Address As String,  _
                    ByVal PostCode As String,  _
                    ByVal City As String,  _
                    ByVal State As String,  _
                    ByVal Country As String,  _
                    ByVal MailingAddress As String,  _
                    ByVal MailingPostCode As String,  _
                    ByVal MailingCity As String,  _
                    ByVal MailingState As String,  _
                    ByVal MailingCountry As String,  _
                    ByVal ComRegNo As String,  _
                    ByVal CorporateName As String,  _
                    ByVal EntityType As String,  _
                    ByVal NatureOfBusiness As String,  _
                    ByVal Department As String,  _
                    ByVal InceptionDate As Date,  _
                    ByVal CorporateStatus As String,  _
                    ByVal CorporateIncomeSource As String,  _
                    ByVal IncomeTaxNumber As String,  _
                    ByVal Risk As String,  _
                    ByVal RelevantLegalName As String,  _
                    ByVal BirthTown As String,  _
                    ByVal BirthCountry As String,  _
                    ByVal EmployerName As String,  _
                    ByVal EmployerNatureOfBusiness As String,  _
                    ByVal EmployerBusinessDetails As String,  _
                    ByVal EmployerBusinessAddress As String,  _
                    ByVal EmployerPostcode As String,  _
                    ByVal EmployerCountry As String,  _
                    ByVal EmployerState As String,  _
                    ByVal EmployerCity As String,  _
                    ByVal EmployerDesignation As String,  _
                    ByVal EmployerYearEmployed As String,  _
                    ByVal EmployerContact As String,  _
                    ByVal EmployerFax As String,  _
                    ByVal TaxDeclare As String,  _
                    ByVal EstimatedNetWorth As String,  _
                    ByVal AuthorizationToSign As String,  _
                    ByVal RelatedName As String,  _
                    ByVal RelatedRelationship As String,  _
                    ByVal Rank As Integer,  _
                    ByVal ContactPerson1 As String,  _
                    ByVal DesignationCP1 As String,  _
                    ByVal ContactPerson2 As String,  _
                    ByVal DesignationCP2 As String,  _
                    ByVal CorporateTel As String,  _
                    ByVal CorporateEmail As String,  _
                    ByVal SecondIdentifierID As String,  _
                    ByVal SecondIdentifierMaturityDT As Date,  _
                    ByVal ClientStatus As String,  _
                    ByVal AutoEmail As Short,  _
                    ByVal EPFIslamic As Boolean,  _
                    ByVal EPFIslamicEffectiveDate As Date,  _
                    ByVal RelatedOrNot As Boolean,  _
                    ByVal TContactPerson As String,  _
                    ByVal TDesignation As String,  _
                    ByVal TICNumber As String,  _
                    ByVal TTel As String,  _
                    ByVal TMobile As String,  _
                    ByVal TEmail As String,  _
                    ByVal TSecContactPerson As String,  _
                    ByVal TSecDesignation As String,  _
                    ByVal TSecICNumber As String,  _
                    ByVal TSecTel As String,  _
                    ByVal TSecMobile As String,  _
                    ByVal TSecEmail As String,  _
                    ByVal qCompanyID As String,  _
                    ByVal LastKeyInBy As String,  _
                    ByVal LastKeyInDate As Date,  _
                    ByVal CoolingCount As Integer,  _
                    ByVal DomesticBorrow As String,  _
                    ByVal SourceOfFund As String,  _
                    ByVal AuthorizedCapital As String,  _
                    ByVal PaidUpCapital As String,  _
                    ByVal MResidenceType As String,  _
                    ByVal NoOfDependent As String,  _
                    ByVal EducationLevel As String,  _
                    ByVal IsVulnerable As Boolean,  _
                    ByVal ClientTier As String) As aaDORDAVIOAmlaPrincipalCalsavoRow
            Dim rowaaDORDAVIOAmlaPrincipalCalsavoRow As aaDORDAVIOAmlaPrincipalCalsavoRow = CType(Me.NewRow,aaDORDAVIOAmlaPrincipalCalsavoRow)
            Dim columnValuesArray() As Object = New Object() {Principal, PrincipalType, Salutation, Surname, Firstname, Othername, Gender, MaritalStatus, Race, Nationality, DateOfBirth, Religion, AnnualIncome, SourceOfIncome, ICNumber, Occupation, Tel, Mobile, Email, Address, PostCode, City, State, Country, MailingAddress, MailingPostCode, MailingCity, MailingState, MailingCountry, ComRegNo, CorporateName, EntityType, NatureOfBusiness, Department, InceptionDate, CorporateStatus, CorporateIncomeSource, IncomeTaxNumber, Risk, RelevantLegalName, BirthTown, BirthCountry, EmployerName, EmployerNatureOfBusiness, EmployerBusinessDetails, EmployerBusinessAddress, EmployerPostcode, EmployerCountry, EmployerState, EmployerCity, EmployerDesignation, EmployerYearEmployed, EmployerContact, EmployerFax, TaxDeclare, EstimatedNetWorth, AuthorizationToSign, RelatedName, RelatedRelationship, Rank, ContactPerson1, DesignationCP1, ContactPerson2, DesignationCP2, CorporateTel, CorporateEmail, SecondIdentifierID, SecondIdentifierMaturityDT, ClientStatus, AutoEmail, EPFIslamic, EPFIslamicEffectiveDate, RelatedOrNot, TContactPerson, TDesignation, TICNumber, TTel, TMobile, TEmail, TSecContactPerson, TSecDesignation, TSecICNumber, TSecTel, TSecMobile, TSecEmail, qCompanyID, LastKeyInBy, LastKeyInDate, CoolingCount, DomesticBorrow, SourceOfFund, AuthorizedCapital, PaidUpCapital, MResidenceType, NoOfDependent, EducationLevel, IsVulnerable, ClientTier}
            rowaaDORDAVIOAmlaPrincipalCalsavoRow.ItemArray = columnValuesArray
            Me.Rows.Add(rowaaDORDAVIOAmlaPrincipalCalsavoRow)
            Return rowaaDORDAVIOAmlaPrincipalCalsavoRow
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function FindByPrincipal(ByVal Principal As String) As aaDORDAVIOAmlaPrincipalCalsavoRow
            Return CType(Me.Rows.Find(New Object() {Principal}),aaDORDAVIOAmlaPrincipalCalsavoRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Overrides Function Clone() As Global.System.Data.DataTable
            Dim cln As aaDORDAVIOAmlaPrincipalCalsavoDataTable = CType(MyBase.Clone,aaDORDAVIOAmlaPrincipalCalsavoDataTable)
            cln.InitVars
            Return cln
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
            Return New aaDORDAVIOAmlaPrincipalCalsavoDataTable()
        End Function
        
    End Class
    
End Class
End Namespace
