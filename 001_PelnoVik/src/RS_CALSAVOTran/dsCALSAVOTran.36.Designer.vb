Namespace RS_CALSAVOTran
Partial Public Class dsCALSAVOTran
    Inherits Global.System.Data.DataSet
    
    Partial Public Class aaDORDAVIOAmlaPrincipalCalsavoRow
        Inherits Global.System.Data.DataRow
        
        Private tableaaDORDAVIOAmlaPrincipalCalsavo As aaDORDAVIOAmlaPrincipalCalsavoDataTable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property EmployerName() As String
            Get
                Return CType(Me(Me.tableaaDORDAVIOAmlaPrincipalCalsavo.EmployerNameColumn),String)
            End Get
            Set
                Me(Me.tableaaDORDAVIOAmlaPrincipalCalsavo.EmployerNameColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property EmployerNatureOfBusiness() As String
            Get
                Return CType(Me(Me.tableaaDORDAVIOAmlaPrincipalCalsavo.EmployerNatureOfBusinessColumn),String)
            End Get
            Set
                Me(Me.tableaaDORDAVIOAmlaPrincipalCalsavo.EmployerNatureOfBusinessColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property EmployerBusinessDetails() As String
            Get
                Return CType(Me(Me.tableaaDORDAVIOAmlaPrincipalCalsavo.EmployerBusinessDetailsColumn),String)
            End Get
            Set
                Me(Me.tableaaDORDAVIOAmlaPrincipalCalsavo.EmployerBusinessDetailsColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property EmployerBusinessAddress() As String
            Get
                Return CType(Me(Me.tableaaDORDAVIOAmlaPrincipalCalsavo.EmployerBusinessAddressColumn),String)
            End Get
            Set
                Me(Me.tableaaDORDAVIOAmlaPrincipalCalsavo.EmployerBusinessAddressColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property EmployerPostcode() As String
            Get
                Return CType(Me(Me.tableaaDORDAVIOAmlaPrincipalCalsavo.EmployerPostcodeColumn),String)
            End Get
            Set
                Me(Me.tableaaDORDAVIOAmlaPrincipalCalsavo.EmployerPostcodeColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property EmployerCountry() As String
            Get
                Return CType(Me(Me.tableaaDORDAVIOAmlaPrincipalCalsavo.EmployerCountryColumn),String)
            End Get
            Set
                Me(Me.tableaaDORDAVIOAmlaPrincipalCalsavo.EmployerCountryColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property EmployerState() As String
            Get
                Return CType(Me(Me.tableaaDORDAVIOAmlaPrincipalCalsavo.EmployerStateColumn),String)
            End Get
            Set
                Me(Me.tableaaDORDAVIOAmlaPrincipalCalsavo.EmployerStateColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property EmployerCity() As String
            Get
                Return CType(Me(Me.tableaaDORDAVIOAmlaPrincipalCalsavo.EmployerCityColumn),String)
            End Get
            Set
                Me(Me.tableaaDORDAVIOAmlaPrincipalCalsavo.EmployerCityColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property EmployerDesignation() As String
            Get
                Return CType(Me(Me.tableaaDORDAVIOAmlaPrincipalCalsavo.EmployerDesignationColumn),String)
            End Get
            Set
                Me(Me.tableaaDORDAVIOAmlaPrincipalCalsavo.EmployerDesignationColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property EmployerYearEmployed() As String
            Get
                Return CType(Me(Me.tableaaDORDAVIOAmlaPrincipalCalsavo.EmployerYearEmployedColumn),String)
            End Get
            Set
                Me(Me.tableaaDORDAVIOAmlaPrincipalCalsavo.EmployerYearEmployedColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property EmployerContact() As String
            Get
                Return CType(Me(Me.tableaaDORDAVIOAmlaPrincipalCalsavo.EmployerContactColumn),String)
            End Get
            Set
                Me(Me.tableaaDORDAVIOAmlaPrincipalCalsavo.EmployerContactColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property EmployerFax() As String
            Get
                Return CType(Me(Me.tableaaDORDAVIOAmlaPrincipalCalsavo.EmployerFaxColumn),String)
            End Get
            Set
                Me(Me.tableaaDORDAVIOAmlaPrincipalCalsavo.EmployerFaxColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property TaxDeclare() As String
            Get
                Return CType(Me(Me.tableaaDORDAVIOAmlaPrincipalCalsavo.TaxDeclareColumn),String)
            End Get
            Set
                Me(Me.tableaaDORDAVIOAmlaPrincipalCalsavo.TaxDeclareColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property EstimatedNetWorth() As String
            Get
                Return CType(Me(Me.tableaaDORDAVIOAmlaPrincipalCalsavo.EstimatedNetWorthColumn),String)
            End Get
            Set
                Me(Me.tableaaDORDAVIOAmlaPrincipalCalsavo.EstimatedNetWorthColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property AuthorizationToSign() As String
            Get
                Return CType(Me(Me.tableaaDORDAVIOAmlaPrincipalCalsavo.AuthorizationToSignColumn),String)
            End Get
            Set
                Me(Me.tableaaDORDAVIOAmlaPrincipalCalsavo.AuthorizationToSignColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property RelatedName() As String
            Get
                Return CType(Me(Me.tableaaDORDAVIOAmlaPrincipalCalsavo.RelatedNameColumn),String)
            End Get
            Set
                Me(Me.tableaaDORDAVIOAmlaPrincipalCalsavo.RelatedNameColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property RelatedRelationship() As String
            Get
                Return CType(Me(Me.tableaaDORDAVIOAmlaPrincipalCalsavo.RelatedRelationshipColumn),String)
            End Get
            Set
                Me(Me.tableaaDORDAVIOAmlaPrincipalCalsavo.RelatedRelationshipColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property Rank() As Integer
            Get
                Return CType(Me(Me.tableaaDORDAVIOAmlaPrincipalCalsavo.RankColumn),Integer)
            End Get
            Set
                Me(Me.tableaaDORDAVIOAmlaPrincipalCalsavo.RankColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property ContactPerson1() As String
            Get
                Return CType(Me(Me.tableaaDORDAVIOAmlaPrincipalCalsavo.ContactPerson1Column),String)
            End Get
            Set
                Me(Me.tableaaDORDAVIOAmlaPrincipalCalsavo.ContactPerson1Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property DesignationCP1() As String
            Get
                Return CType(Me(Me.tableaaDORDAVIOAmlaPrincipalCalsavo.DesignationCP1Column),String)
            End Get
            Set
                Me(Me.tableaaDORDAVIOAmlaPrincipalCalsavo.DesignationCP1Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property ContactPerson2() As String
            Get
                Return CType(Me(Me.tableaaDORDAVIOAmlaPrincipalCalsavo.ContactPerson2Column),String)
            End Get
            Set
                Me(Me.tableaaDORDAVIOAmlaPrincipalCalsavo.ContactPerson2Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property DesignationCP2() As String
            Get
                Return CType(Me(Me.tableaaDORDAVIOAmlaPrincipalCalsavo.DesignationCP2Column),String)
            End Get
            Set
                Me(Me.tableaaDORDAVIOAmlaPrincipalCalsavo.DesignationCP2Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property CorporateTel() As String
            Get
                Return CType(Me(Me.tableaaDORDAVIOAmlaPrincipalCalsavo.CorporateTelColumn),String)
            End Get
            Set
                Me(Me.tableaaDORDAVIOAmlaPrincipalCalsavo.CorporateTelColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property CorporateEmail() As String
            Get
                Return CType(Me(Me.tableaaDORDAVIOAmlaPrincipalCalsavo.CorporateEmailColumn),String)
            End Get
            Set
                Me(Me.tableaaDORDAVIOAmlaPrincipalCalsavo.CorporateEmailColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property SecondIdentifierID() As String
            Get
                Return CType(Me(Me.tableaaDORDAVIOAmlaPrincipalCalsavo.SecondIdentifierIDColumn),String)
            End Get
            Set
                Me(Me.tableaaDORDAVIOAmlaPrincipalCalsavo.SecondIdentifierIDColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property SecondIdentifierMaturityDT() As Date
            Get
                Return CType(Me(Me.tableaaDORDAVIOAmlaPrincipalCalsavo.SecondIdentifierMaturityDTColumn),Date)
            End Get
            Set
                Me(Me.tableaaDORDAVIOAmlaPrincipalCalsavo.SecondIdentifierMaturityDTColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property ClientStatus() As String
            Get
                Return CType(Me(Me.tableaaDORDAVIOAmlaPrincipalCalsavo.ClientStatusColumn),String)
            End Get
            Set
                Me(Me.tableaaDORDAVIOAmlaPrincipalCalsavo.ClientStatusColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property AutoEmail() As Short
            Get
                Return CType(Me(Me.tableaaDORDAVIOAmlaPrincipalCalsavo.AutoEmailColumn),Short)
            End Get
            Set
                Me(Me.tableaaDORDAVIOAmlaPrincipalCalsavo.AutoEmailColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property EPFIslamic() As Boolean
            Get
                Return CType(Me(Me.tableaaDORDAVIOAmlaPrincipalCalsavo.EPFIslamicColumn),Boolean)
            End Get
            Set
                Me(Me.tableaaDORDAVIOAmlaPrincipalCalsavo.EPFIslamicColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property EPFIslamicEffectiveDate() As Date
            Get
                Return CType(Me(Me.tableaaDORDAVIOAmlaPrincipalCalsavo.EPFIslamicEffectiveDateColumn),Date)
            End Get
            Set
                Me(Me.tableaaDORDAVIOAmlaPrincipalCalsavo.EPFIslamicEffectiveDateColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property RelatedOrNot() As Boolean
            Get
                Return CType(Me(Me.tableaaDORDAVIOAmlaPrincipalCalsavo.RelatedOrNotColumn),Boolean)
            End Get
            Set
                Me(Me.tableaaDORDAVIOAmlaPrincipalCalsavo.RelatedOrNotColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property TContactPerson() As String
            Get
                Return CType(Me(Me.tableaaDORDAVIOAmlaPrincipalCalsavo.TContactPersonColumn),String)
            End Get
            Set
                Me(Me.tableaaDORDAVIOAmlaPrincipalCalsavo.TContactPersonColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property TDesignation() As String
            Get
                Return CType(Me(Me.tableaaDORDAVIOAmlaPrincipalCalsavo.TDesignationColumn),String)
            End Get
            Set
                Me(Me.tableaaDORDAVIOAmlaPrincipalCalsavo.TDesignationColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property TICNumber() As String
            Get
                Return CType(Me(Me.tableaaDORDAVIOAmlaPrincipalCalsavo.TICNumberColumn),String)
            End Get
            Set
                Me(Me.tableaaDORDAVIOAmlaPrincipalCalsavo.TICNumberColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property TTel() As String
            Get
                Return CType(Me(Me.tableaaDORDAVIOAmlaPrincipalCalsavo.TTelColumn),String)
            End Get
            Set
                Me(Me.tableaaDORDAVIOAmlaPrincipalCalsavo.TTelColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property TMobile() As String
            Get
                Return CType(Me(Me.tableaaDORDAVIOAmlaPrincipalCalsavo.TMobileColumn),String)
            End Get
            Set
                Me(Me.tableaaDORDAVIOAmlaPrincipalCalsavo.TMobileColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property TEmail() As String
            Get
                Return CType(Me(Me.tableaaDORDAVIOAmlaPrincipalCalsavo.TEmailColumn),String)
            End Get
            Set
                Me(Me.tableaaDORDAVIOAmlaPrincipalCalsavo.TEmailColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property TSecContactPerson() As String
            Get
                Return CType(Me(Me.tableaaDORDAVIOAmlaPrincipalCalsavo.TSecContactPersonColumn),String)
            End Get
            Set
                Me(Me.tableaaDORDAVIOAmlaPrincipalCalsavo.TSecContactPersonColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property TSecDesignation() As String
            Get
                Return CType(Me(Me.tableaaDORDAVIOAmlaPrincipalCalsavo.TSecDesignationColumn),String)
            End Get
            Set
                Me(Me.tableaaDORDAVIOAmlaPrincipalCalsavo.TSecDesignationColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property TSecICNumber() As String
            Get
                Return CType(Me(Me.tableaaDORDAVIOAmlaPrincipalCalsavo.TSecICNumberColumn),String)
            End Get
            Set
                Me(Me.tableaaDORDAVIOAmlaPrincipalCalsavo.TSecICNumberColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property TSecTel() As String
            Get
                Return CType(Me(Me.tableaaDORDAVIOAmlaPrincipalCalsavo.TSecTelColumn),String)
            End Get
            Set
                Me(Me.tableaaDORDAVIOAmlaPrincipalCalsavo.TSecTelColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property TSecMobile() As String
            Get
                Return CType(Me(Me.tableaaDORDAVIOAmlaPrincipalCalsavo.TSecMobileColumn),String)
            End Get
            Set
                Me(Me.tableaaDORDAVIOAmlaPrincipalCalsavo.TSecMobileColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property TSecEmail() As String
            Get
                Return CType(Me(Me.tableaaDORDAVIOAmlaPrincipalCalsavo.TSecEmailColumn),String)
            End Get
            Set
                Me(Me.tableaaDORDAVIOAmlaPrincipalCalsavo.TSecEmailColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property qCompanyID() As String
            Get
                Return CType(Me(Me.tableaaDORDAVIOAmlaPrincipalCalsavo.qCompanyIDColumn),String)
            End Get
            Set
                Me(Me.tableaaDORDAVIOAmlaPrincipalCalsavo.qCompanyIDColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property LastKeyInBy() As String
            Get
                Return CType(Me(Me.tableaaDORDAVIOAmlaPrincipalCalsavo.LastKeyInByColumn),String)
            End Get
            Set
                Me(Me.tableaaDORDAVIOAmlaPrincipalCalsavo.LastKeyInByColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property LastKeyInDate() As Date
            Get
                Return CType(Me(Me.tableaaDORDAVIOAmlaPrincipalCalsavo.LastKeyInDateColumn),Date)
            End Get
            Set
                Me(Me.tableaaDORDAVIOAmlaPrincipalCalsavo.LastKeyInDateColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property CoolingCount() As Integer
            Get
                Return CType(Me(Me.tableaaDORDAVIOAmlaPrincipalCalsavo.CoolingCountColumn),Integer)
            End Get
            Set
                Me(Me.tableaaDORDAVIOAmlaPrincipalCalsavo.CoolingCountColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property DomesticBorrow() As String
            Get
                Return CType(Me(Me.tableaaDORDAVIOAmlaPrincipalCalsavo.DomesticBorrowColumn),String)
            End Get
            Set
                Me(Me.tableaaDORDAVIOAmlaPrincipalCalsavo.DomesticBorrowColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property SourceOfFund() As String
            Get
                Return CType(Me(Me.tableaaDORDAVIOAmlaPrincipalCalsavo.SourceOfFundColumn),String)
            End Get
            Set
                Me(Me.tableaaDORDAVIOAmlaPrincipalCalsavo.SourceOfFundColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property AuthorizedCapital() As String
            Get
                Return CType(Me(Me.tableaaDORDAVIOAmlaPrincipalCalsavo.AuthorizedCapitalColumn),String)
            End Get
            Set
                Me(Me.tableaaDORDAVIOAmlaPrincipalCalsavo.AuthorizedCapitalColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property PaidUpCapital() As String
            Get
                Return CType(Me(Me.tableaaDORDAVIOAmlaPrincipalCalsavo.PaidUpCapitalColumn),String)
            End Get
            Set
                Me(Me.tableaaDORDAVIOAmlaPrincipalCalsavo.PaidUpCapitalColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property MResidenceType() As String
            Get
                Return CType(Me(Me.tableaaDORDAVIOAmlaPrincipalCalsavo.MResidenceTypeColumn),String)
            End Get
            Set
                Me(Me.tableaaDORDAVIOAmlaPrincipalCalsavo.MResidenceTypeColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property NoOfDependent() As String
            Get
                Return CType(Me(Me.tableaaDORDAVIOAmlaPrincipalCalsavo.NoOfDependentColumn),String)
            End Get
            Set
                Me(Me.tableaaDORDAVIOAmlaPrincipalCalsavo.NoOfDependentColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property EducationLevel() As String
            Get
                Return CType(Me(Me.tableaaDORDAVIOAmlaPrincipalCalsavo.EducationLevelColumn),String)
            End Get
            Set
                Me(Me.tableaaDORDAVIOAmlaPrincipalCalsavo.EducationLevelColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property IsVulnerable() As Boolean
            Get
                Return CType(Me(Me.tableaaDORDAVIOAmlaPrincipalCalsavo.IsVulnerableColumn),Boolean)
            End Get
            Set
                Me(Me.tableaaDORDAVIOAmlaPrincipalCalsavo.IsVulnerableColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property ClientTier() As String
            Get
                Return CType(Me(Me.tableaaDORDAVIOAmlaPrincipalCalsavo.ClientTierColumn),String)
            End Get
            Set
                Me(Me.tableaaDORDAVIOAmlaPrincipalCalsavo.ClientTierColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function GetClientOB_FatcaDeclarationRows() As ClientOB_FatcaDeclarationRow()
            If (Me.Table.ChildRelations("fk_ClientOB_FatcaDeclaration_Principal") Is Nothing) Then
                Return New ClientOB_FatcaDeclarationRow(-1) {}
            Else
                Return CType(MyBase.GetChildRows(Me.Table.ChildRelations("fk_ClientOB_FatcaDeclaration_Principal")),ClientOB_FatcaDeclarationRow())
            End If
        End Function
    End Class
    
    Partial Public Class aaDORDAVIOAmlaTaggingCalsavoRow
        Inherits Global.System.Data.DataRow
        
        Private tableaaDORDAVIOAmlaTaggingCalsavo As aaDORDAVIOAmlaTaggingCalsavoDataTable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tableaaDORDAVIOAmlaTaggingCalsavo = CType(Me.Table,aaDORDAVIOAmlaTaggingCalsavoDataTable)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property qFundCode() As String
            Get
                Return CType(Me(Me.tableaaDORDAVIOAmlaTaggingCalsavo.qFundCodeColumn),String)
            End Get
            Set
                Me(Me.tableaaDORDAVIOAmlaTaggingCalsavo.qFundCodeColumn) = value
            End Set
        End Property
        
    End Class
    
End Class
End Namespace
