Namespace RS_CALSAVOEquity
Partial Public Class dsCALSAVOCommon
    Inherits Global.System.Data.DataSet
    
    Partial Public Class spGetRSPDataRow
        Inherits Global.System.Data.DataRow
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property RSP_Frequency_Type() As String
            Get
                Return CType(Me(Me.tablespGetRSPData.RSP_Frequency_TypeColumn),String)
            End Get
            Set
                Me(Me.tablespGetRSPData.RSP_Frequency_TypeColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property RSP_Frequency() As String
            Get
                Return CType(Me(Me.tablespGetRSPData.RSP_FrequencyColumn),String)
            End Get
            Set
                Me(Me.tablespGetRSPData.RSP_FrequencyColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property RSP_Amt() As Decimal
            Get
                Return CType(Me(Me.tablespGetRSPData.RSP_AmtColumn),Decimal)
            End Get
            Set
                Me(Me.tablespGetRSPData.RSP_AmtColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property Dividend_Instruction() As String
            Get
                Return CType(Me(Me.tablespGetRSPData.Dividend_InstructionColumn),String)
            End Get
            Set
                Me(Me.tablespGetRSPData.Dividend_InstructionColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property Workflow_Code() As String
            Get
                Return CType(Me(Me.tablespGetRSPData.Workflow_CodeColumn),String)
            End Get
            Set
                Me(Me.tablespGetRSPData.Workflow_CodeColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property RSP_Charge_No() As String
            Get
                Return CType(Me(Me.tablespGetRSPData.RSP_Charge_NoColumn),String)
            End Get
            Set
                Me(Me.tablespGetRSPData.RSP_Charge_NoColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property RSP_Charge_Type() As String
            Get
                Return CType(Me(Me.tablespGetRSPData.RSP_Charge_TypeColumn),String)
            End Get
            Set
                Me(Me.tablespGetRSPData.RSP_Charge_TypeColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property RSP_Charge_Percentage() As String
            Get
                Return CType(Me(Me.tablespGetRSPData.RSP_Charge_PercentageColumn),String)
            End Get
            Set
                Me(Me.tablespGetRSPData.RSP_Charge_PercentageColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property RSP_Charge_Amount() As String
            Get
                Return CType(Me(Me.tablespGetRSPData.RSP_Charge_AmountColumn),String)
            End Get
            Set
                Me(Me.tablespGetRSPData.RSP_Charge_AmountColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property Created_By() As String
            Get
                Return CType(Me(Me.tablespGetRSPData.Created_ByColumn),String)
            End Get
            Set
                Me(Me.tablespGetRSPData.Created_ByColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property Created_At() As Date
            Get
                Return CType(Me(Me.tablespGetRSPData.Created_AtColumn),Date)
            End Get
            Set
                Me(Me.tablespGetRSPData.Created_AtColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property Created_IP() As String
            Get
                Return CType(Me(Me.tablespGetRSPData.Created_IPColumn),String)
            End Get
            Set
                Me(Me.tablespGetRSPData.Created_IPColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property Updated_By() As String
            Get
                Return CType(Me(Me.tablespGetRSPData.Updated_ByColumn),String)
            End Get
            Set
                Me(Me.tablespGetRSPData.Updated_ByColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property Updated_At() As Date
            Get
                Return CType(Me(Me.tablespGetRSPData.Updated_AtColumn),Date)
            End Get
            Set
                Me(Me.tablespGetRSPData.Updated_AtColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property Updated_IP() As String
            Get
                Return CType(Me(Me.tablespGetRSPData.Updated_IPColumn),String)
            End Get
            Set
                Me(Me.tablespGetRSPData.Updated_IPColumn) = value
            End Set
        End Property
    End Class
    
    '''<summary>
    '''Row class for table aaDORDAVIOSecurityHolidayCalsavo.
    '''</summary>
    Public Class aaDORDAVIOSecurityHolidayCalsavoRow
        Inherits Global.System.Data.DataRow
        
        Private tableaaDORDAVIOSecurityHolidayCalsavo As aaDORDAVIOSecurityHolidayCalsavoDataTable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tableaaDORDAVIOSecurityHolidayCalsavo = CType(Me.Table,aaDORDAVIOSecurityHolidayCalsavoDataTable)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property qStockCode() As String
            Get
                Return CType(Me(Me.tableaaDORDAVIOSecurityHolidayCalsavo.qStockCodeColumn),String)
            End Get
            Set
                Me(Me.tableaaDORDAVIOSecurityHolidayCalsavo.qStockCodeColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property HolidayDate() As Date
            Get
                Return CType(Me(Me.tableaaDORDAVIOSecurityHolidayCalsavo.HolidayDateColumn),Date)
            End Get
            Set
                Me(Me.tableaaDORDAVIOSecurityHolidayCalsavo.HolidayDateColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property KeyInDate() As Date
            Get
                Return CType(Me(Me.tableaaDORDAVIOSecurityHolidayCalsavo.KeyInDateColumn),Date)
            End Get
            Set
                Me(Me.tableaaDORDAVIOSecurityHolidayCalsavo.KeyInDateColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property KeyInBy() As String
            Get
                Return CType(Me(Me.tableaaDORDAVIOSecurityHolidayCalsavo.KeyInByColumn),String)
            End Get
            Set
                Me(Me.tableaaDORDAVIOSecurityHolidayCalsavo.KeyInByColumn) = value
            End Set
        End Property
    End Class
    
    '''<summary>
    '''Row class for table aaDORDAVIOCompanyCalsavo.
    '''</summary>
    Public Class aaDORDAVIOCompanyCalsavoRow
        Inherits Global.System.Data.DataRow
        
        Private tableaaDORDAVIOCompanyCalsavo As aaDORDAVIOCompanyCalsavoDataTable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tableaaDORDAVIOCompanyCalsavo = CType(Me.Table,aaDORDAVIOCompanyCalsavoDataTable)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property qCompanyID() As String
            Get
                Return CType(Me(Me.tableaaDORDAVIOCompanyCalsavo.qCompanyIDColumn),String)
            End Get
            Set
                Me(Me.tableaaDORDAVIOCompanyCalsavo.qCompanyIDColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property CompanyCode() As String
            Get
                Return CType(Me(Me.tableaaDORDAVIOCompanyCalsavo.CompanyCodeColumn),String)
            End Get
            Set
                Me(Me.tableaaDORDAVIOCompanyCalsavo.CompanyCodeColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property CompanyName() As String
            Get
                Return CType(Me(Me.tableaaDORDAVIOCompanyCalsavo.CompanyNameColumn),String)
            End Get
            Set
                Me(Me.tableaaDORDAVIOCompanyCalsavo.CompanyNameColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property RegisterRef() As String
            Get
                Return CType(Me(Me.tableaaDORDAVIOCompanyCalsavo.RegisterRefColumn),String)
            End Get
            Set
                Me(Me.tableaaDORDAVIOCompanyCalsavo.RegisterRefColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property BizType() As String
            Get
                Return CType(Me(Me.tableaaDORDAVIOCompanyCalsavo.BizTypeColumn),String)
            End Get
            Set
                Me(Me.tableaaDORDAVIOCompanyCalsavo.BizTypeColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property Address() As String
            Get
                Return CType(Me(Me.tableaaDORDAVIOCompanyCalsavo.AddressColumn),String)
            End Get
            Set
                Me(Me.tableaaDORDAVIOCompanyCalsavo.AddressColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property Address1() As String
            Get
                Return CType(Me(Me.tableaaDORDAVIOCompanyCalsavo.Address1Column),String)
            End Get
            Set
                Me(Me.tableaaDORDAVIOCompanyCalsavo.Address1Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property Address2() As String
            Get
                Return CType(Me(Me.tableaaDORDAVIOCompanyCalsavo.Address2Column),String)
            End Get
            Set
                Me(Me.tableaaDORDAVIOCompanyCalsavo.Address2Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property qCityID() As String
            Get
                Return CType(Me(Me.tableaaDORDAVIOCompanyCalsavo.qCityIDColumn),String)
            End Get
            Set
                Me(Me.tableaaDORDAVIOCompanyCalsavo.qCityIDColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property PostCode() As String
            Get
                Return CType(Me(Me.tableaaDORDAVIOCompanyCalsavo.PostCodeColumn),String)
            End Get
            Set
                Me(Me.tableaaDORDAVIOCompanyCalsavo.PostCodeColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property qStateID() As String
            Get
                Return CType(Me(Me.tableaaDORDAVIOCompanyCalsavo.qStateIDColumn),String)
            End Get
            Set
                Me(Me.tableaaDORDAVIOCompanyCalsavo.qStateIDColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property StateCode() As String
            Get
                Return CType(Me(Me.tableaaDORDAVIOCompanyCalsavo.StateCodeColumn),String)
            End Get
            Set
                Me(Me.tableaaDORDAVIOCompanyCalsavo.StateCodeColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property qCountryID() As String
            Get
                Return CType(Me(Me.tableaaDORDAVIOCompanyCalsavo.qCountryIDColumn),String)
            End Get
            Set
                Me(Me.tableaaDORDAVIOCompanyCalsavo.qCountryIDColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property CountryCode() As String
            Get
                Return CType(Me(Me.tableaaDORDAVIOCompanyCalsavo.CountryCodeColumn),String)
            End Get
            Set
                Me(Me.tableaaDORDAVIOCompanyCalsavo.CountryCodeColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property Tel() As String
            Get
                Return CType(Me(Me.tableaaDORDAVIOCompanyCalsavo.TelColumn),String)
            End Get
            Set
                Me(Me.tableaaDORDAVIOCompanyCalsavo.TelColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property Fax() As String
            Get
                Return CType(Me(Me.tableaaDORDAVIOCompanyCalsavo.FaxColumn),String)
            End Get
            Set
                Me(Me.tableaaDORDAVIOCompanyCalsavo.FaxColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property Email() As String
            Get
                Return CType(Me(Me.tableaaDORDAVIOCompanyCalsavo.EmailColumn),String)
            End Get
            Set
                Me(Me.tableaaDORDAVIOCompanyCalsavo.EmailColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property Website() As String
            Get
                Return CType(Me(Me.tableaaDORDAVIOCompanyCalsavo.WebsiteColumn),String)
            End Get
            Set
                Me(Me.tableaaDORDAVIOCompanyCalsavo.WebsiteColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property CompanyLogo() As Byte()
            Get
                Try 
                    Return CType(Me(Me.tableaaDORDAVIOCompanyCalsavo.CompanyLogoColumn),Byte())
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'CompanyLogo' in table 'aaDORDAVIOCompanyCalsavo' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableaaDORDAVIOCompanyCalsavo.CompanyLogoColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property KeyInDate() As Date
            Get
                Return CType(Me(Me.tableaaDORDAVIOCompanyCalsavo.KeyInDateColumn),Date)
            End Get
            Set
                Me(Me.tableaaDORDAVIOCompanyCalsavo.KeyInDateColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property KeyInBy() As String
            Get
                Return CType(Me(Me.tableaaDORDAVIOCompanyCalsavo.KeyInByColumn),String)
            End Get
            Set
                Me(Me.tableaaDORDAVIOCompanyCalsavo.KeyInByColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property LogoPath() As String
            Get
                Return CType(Me(Me.tableaaDORDAVIOCompanyCalsavo.LogoPathColumn),String)
            End Get
            Set
                Me(Me.tableaaDORDAVIOCompanyCalsavo.LogoPathColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property TIN() As String
            Get
                Return CType(Me(Me.tableaaDORDAVIOCompanyCalsavo.TINColumn),String)
            End Get
            Set
                Me(Me.tableaaDORDAVIOCompanyCalsavo.TINColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property RegistrationNo() As String
            Get
                Return CType(Me(Me.tableaaDORDAVIOCompanyCalsavo.RegistrationNoColumn),String)
            End Get
            Set
                Me(Me.tableaaDORDAVIOCompanyCalsavo.RegistrationNoColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property SSTNo() As String
            Get
                Return CType(Me(Me.tableaaDORDAVIOCompanyCalsavo.SSTNoColumn),String)
            End Get
            Set
                Me(Me.tableaaDORDAVIOCompanyCalsavo.SSTNoColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property MSICCode() As String
            Get
                Return CType(Me(Me.tableaaDORDAVIOCompanyCalsavo.MSICCodeColumn),String)
            End Get
            Set
                Me(Me.tableaaDORDAVIOCompanyCalsavo.MSICCodeColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property ClassficationCode() As String
            Get
                Return CType(Me(Me.tableaaDORDAVIOCompanyCalsavo.ClassficationCodeColumn),String)
            End Get
            Set
                Me(Me.tableaaDORDAVIOCompanyCalsavo.ClassficationCodeColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property TaxType() As String
            Get
                Return CType(Me(Me.tableaaDORDAVIOCompanyCalsavo.TaxTypeColumn),String)
            End Get
            Set
                Me(Me.tableaaDORDAVIOCompanyCalsavo.TaxTypeColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function IsCompanyLogoNull() As Boolean
            Return Me.IsNull(Me.tableaaDORDAVIOCompanyCalsavo.CompanyLogoColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub SetCompanyLogoNull()
            Me(Me.tableaaDORDAVIOCompanyCalsavo.CompanyLogoColumn) = Global.System.Convert.DBNull
        End Sub
    End Class
    
    '''<summary>
    '''Row event argument class
    '''</summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
    Public Class aaDORDAVIOCityCalsavoRowChangeEvent
        Inherits Global.System.EventArgs
        
        Private eventRow As aaDORDAVIOCityCalsavoRow
        
        Private eventAction As Global.System.Data.DataRowAction
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub New(ByVal row As aaDORDAVIOCityCalsavoRow, ByVal action As Global.System.Data.DataRowAction)
            MyBase.New
            Me.eventRow = row
            Me.eventAction = action
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property Row() As aaDORDAVIOCityCalsavoRow
            Get
                Return Me.eventRow
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property Action() As Global.System.Data.DataRowAction
            Get
                Return Me.eventAction
            End Get
        End Property
    End Class
    
    '''<summary>
    '''Row event argument class
    '''</summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
    Public Class aaDORDAVIOCommonHolidayCalsavoRowChangeEvent
        Inherits Global.System.EventArgs
        
        Private eventRow As aaDORDAVIOCommonHolidayCalsavoRow
        
        Private eventAction As Global.System.Data.DataRowAction
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub New(ByVal row As aaDORDAVIOCommonHolidayCalsavoRow, ByVal action As Global.System.Data.DataRowAction)
            MyBase.New
            Me.eventRow = row
            Me.eventAction = action
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property Row() As aaDORDAVIOCommonHolidayCalsavoRow
            Get
                Return Me.eventRow
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property Action() As Global.System.Data.DataRowAction
            Get
                Return Me.eventAction
            End Get
        End Property
    End Class
    
    '''<summary>
    '''Row event argument class
    '''</summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
    Public Class aaDORDAVIOCountryCalsavoRowChangeEvent
        Inherits Global.System.EventArgs
        
        Private eventRow As aaDORDAVIOCountryCalsavoRow
        
        Private eventAction As Global.System.Data.DataRowAction
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub New(ByVal row As aaDORDAVIOCountryCalsavoRow, ByVal action As Global.System.Data.DataRowAction)
            MyBase.New
            Me.eventRow = row
            Me.eventAction = action
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property Row() As aaDORDAVIOCountryCalsavoRow
            Get
                Return Me.eventRow
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property Action() As Global.System.Data.DataRowAction
            Get
                Return Me.eventAction
            End Get
        End Property
    End Class
    
    '''<summary>
    '''Row event argument class
    '''</summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
    Public Class aaDORDAVIODataTypeCalsavoRowChangeEvent
        Inherits Global.System.EventArgs
        
        Private eventRow As aaDORDAVIODataTypeCalsavoRow
        
        Private eventAction As Global.System.Data.DataRowAction
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub New(ByVal row As aaDORDAVIODataTypeCalsavoRow, ByVal action As Global.System.Data.DataRowAction)
            MyBase.New
            Me.eventRow = row
            Me.eventAction = action
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property Row() As aaDORDAVIODataTypeCalsavoRow
            Get
                Return Me.eventRow
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property Action() As Global.System.Data.DataRowAction
            Get
                Return Me.eventAction
            End Get
        End Property
    End Class
    
    '''<summary>
    '''Row event argument class
    '''</summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
    Public Class aaDORDAVIOHolidayCalsavoRowChangeEvent
        Inherits Global.System.EventArgs
        
        Private eventRow As aaDORDAVIOHolidayCalsavoRow
        
        Private eventAction As Global.System.Data.DataRowAction
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub New(ByVal row As aaDORDAVIOHolidayCalsavoRow, ByVal action As Global.System.Data.DataRowAction)
            MyBase.New
            Me.eventRow = row
            Me.eventAction = action
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property Row() As aaDORDAVIOHolidayCalsavoRow
            Get
                Return Me.eventRow
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property Action() As Global.System.Data.DataRowAction
            Get
                Return Me.eventAction
            End Get
        End Property
    End Class
    
End Class
End Namespace
