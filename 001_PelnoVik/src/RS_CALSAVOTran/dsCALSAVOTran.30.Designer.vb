Namespace RS_CALSAVOTran
Partial Public Class dsCALSAVOTran
    Inherits Global.System.Data.DataSet
    
    Partial Public Class aaAAAAMLAsdfRow
        Inherits Global.System.Data.DataRow
        
        Private tableaaAAAAMLAsdf As aaAAAAMLAsdfDataTable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property BirthTown() As String
            Get
                Return CType(Me(Me.tableaaAAAAMLAsdf.BirthTownColumn),String)
            End Get
            Set
                Me(Me.tableaaAAAAMLAsdf.BirthTownColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property BirthCountry() As String
            Get
                Return CType(Me(Me.tableaaAAAAMLAsdf.BirthCountryColumn),String)
            End Get
            Set
                Me(Me.tableaaAAAAMLAsdf.BirthCountryColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property ControlPLP() As String
            Get
                Return CType(Me(Me.tableaaAAAAMLAsdf.ControlPLPColumn),String)
            End Get
            Set
                Me(Me.tableaaAAAAMLAsdf.ControlPLPColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property ControlPT() As String
            Get
                Return CType(Me(Me.tableaaAAAAMLAsdf.ControlPTColumn),String)
            End Get
            Set
                Me(Me.tableaaAAAAMLAsdf.ControlPTColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property ControlPLA() As String
            Get
                Return CType(Me(Me.tableaaAAAAMLAsdf.ControlPLAColumn),String)
            End Get
            Set
                Me(Me.tableaaAAAAMLAsdf.ControlPLAColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property TaxDeclare() As String
            Get
                Return CType(Me(Me.tableaaAAAAMLAsdf.TaxDeclareColumn),String)
            End Get
            Set
                Me(Me.tableaaAAAAMLAsdf.TaxDeclareColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property TaxDeclareCP() As String
            Get
                Return CType(Me(Me.tableaaAAAAMLAsdf.TaxDeclareCPColumn),String)
            End Get
            Set
                Me(Me.tableaaAAAAMLAsdf.TaxDeclareCPColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property aaDORDAVIOFundCalsavoRow() As aaDORDAVIOFundCalsavoRow
            Get
                Return CType(Me.GetParentRow(Me.Table.ParentRelations("FK_aaAAAAMLAsdf_aaDORDAVIOFundCalsavo1")),aaDORDAVIOFundCalsavoRow)
            End Get
            Set
                Me.SetParentRow(value, Me.Table.ParentRelations("FK_aaAAAAMLAsdf_aaDORDAVIOFundCalsavo1"))
            End Set
        End Property
    End Class
    
    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    Partial Public Class tbl_aaDORDAVIOSecurityCALSAVOAllRow
        Inherits Global.System.Data.DataRow
        
        Private tabletbl_aaDORDAVIOSecurityCALSAVOAll As tbl_aaDORDAVIOSecurityCALSAVOAllDataTable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tabletbl_aaDORDAVIOSecurityCALSAVOAll = CType(Me.Table,tbl_aaDORDAVIOSecurityCALSAVOAllDataTable)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property qStockCode() As String
            Get
                Return CType(Me(Me.tabletbl_aaDORDAVIOSecurityCALSAVOAll.qStockCodeColumn),String)
            End Get
            Set
                Me(Me.tabletbl_aaDORDAVIOSecurityCALSAVOAll.qStockCodeColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property qEqtLink() As String
            Get
                Return CType(Me(Me.tabletbl_aaDORDAVIOSecurityCALSAVOAll.qEqtLinkColumn),String)
            End Get
            Set
                Me(Me.tabletbl_aaDORDAVIOSecurityCALSAVOAll.qEqtLinkColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property qBndLink() As String
            Get
                Return CType(Me(Me.tabletbl_aaDORDAVIOSecurityCALSAVOAll.qBndLinkColumn),String)
            End Get
            Set
                Me(Me.tabletbl_aaDORDAVIOSecurityCALSAVOAll.qBndLinkColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property qCshLink() As String
            Get
                Return CType(Me(Me.tabletbl_aaDORDAVIOSecurityCALSAVOAll.qCshLinkColumn),String)
            End Get
            Set
                Me(Me.tabletbl_aaDORDAVIOSecurityCALSAVOAll.qCshLinkColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property qDerLink() As String
            Get
                Return CType(Me(Me.tabletbl_aaDORDAVIOSecurityCALSAVOAll.qDerLinkColumn),String)
            End Get
            Set
                Me(Me.tabletbl_aaDORDAVIOSecurityCALSAVOAll.qDerLinkColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property ISINCode() As String
            Get
                Return CType(Me(Me.tabletbl_aaDORDAVIOSecurityCALSAVOAll.ISINCodeColumn),String)
            End Get
            Set
                Me(Me.tabletbl_aaDORDAVIOSecurityCALSAVOAll.ISINCodeColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property qAssetClass() As String
            Get
                Return CType(Me(Me.tabletbl_aaDORDAVIOSecurityCALSAVOAll.qAssetClassColumn),String)
            End Get
            Set
                Me(Me.tabletbl_aaDORDAVIOSecurityCALSAVOAll.qAssetClassColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property ComplianceAssetClass() As String
            Get
                Return CType(Me(Me.tabletbl_aaDORDAVIOSecurityCALSAVOAll.ComplianceAssetClassColumn),String)
            End Get
            Set
                Me(Me.tabletbl_aaDORDAVIOSecurityCALSAVOAll.ComplianceAssetClassColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property StockName() As String
            Get
                Return CType(Me(Me.tabletbl_aaDORDAVIOSecurityCALSAVOAll.StockNameColumn),String)
            End Get
            Set
                Me(Me.tabletbl_aaDORDAVIOSecurityCALSAVOAll.StockNameColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property Description() As String
            Get
                Return CType(Me(Me.tabletbl_aaDORDAVIOSecurityCALSAVOAll.DescriptionColumn),String)
            End Get
            Set
                Me(Me.tabletbl_aaDORDAVIOSecurityCALSAVOAll.DescriptionColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property qProductType() As String
            Get
                Return CType(Me(Me.tabletbl_aaDORDAVIOSecurityCALSAVOAll.qProductTypeColumn),String)
            End Get
            Set
                Me(Me.tabletbl_aaDORDAVIOSecurityCALSAVOAll.qProductTypeColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property IssuedSize() As Double
            Get
                Return CType(Me(Me.tabletbl_aaDORDAVIOSecurityCALSAVOAll.IssuedSizeColumn),Double)
            End Get
            Set
                Me(Me.tabletbl_aaDORDAVIOSecurityCALSAVOAll.IssuedSizeColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property qIssuerCode() As String
            Get
                Return CType(Me(Me.tabletbl_aaDORDAVIOSecurityCALSAVOAll.qIssuerCodeColumn),String)
            End Get
            Set
                Me(Me.tabletbl_aaDORDAVIOSecurityCALSAVOAll.qIssuerCodeColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property qKLSESector() As Short
            Get
                Return CType(Me(Me.tabletbl_aaDORDAVIOSecurityCALSAVOAll.qKLSESectorColumn),Short)
            End Get
            Set
                Me(Me.tabletbl_aaDORDAVIOSecurityCALSAVOAll.qKLSESectorColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property qIntSector() As Short
            Get
                Return CType(Me(Me.tabletbl_aaDORDAVIOSecurityCALSAVOAll.qIntSectorColumn),Short)
            End Get
            Set
                Me(Me.tabletbl_aaDORDAVIOSecurityCALSAVOAll.qIntSectorColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property qAssetAccType() As String
            Get
                Return CType(Me(Me.tabletbl_aaDORDAVIOSecurityCALSAVOAll.qAssetAccTypeColumn),String)
            End Get
            Set
                Me(Me.tabletbl_aaDORDAVIOSecurityCALSAVOAll.qAssetAccTypeColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property StockCurrency() As String
            Get
                Return CType(Me(Me.tabletbl_aaDORDAVIOSecurityCALSAVOAll.StockCurrencyColumn),String)
            End Get
            Set
                Me(Me.tabletbl_aaDORDAVIOSecurityCALSAVOAll.StockCurrencyColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property qCountryID() As String
            Get
                Return CType(Me(Me.tabletbl_aaDORDAVIOSecurityCALSAVOAll.qCountryIDColumn),String)
            End Get
            Set
                Me(Me.tabletbl_aaDORDAVIOSecurityCALSAVOAll.qCountryIDColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property Inactive() As Short
            Get
                Return CType(Me(Me.tabletbl_aaDORDAVIOSecurityCALSAVOAll.InactiveColumn),Short)
            End Get
            Set
                Me(Me.tabletbl_aaDORDAVIOSecurityCALSAVOAll.InactiveColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property StockCycle() As Integer
            Get
                Return CType(Me(Me.tabletbl_aaDORDAVIOSecurityCALSAVOAll.StockCycleColumn),Integer)
            End Get
            Set
                Me(Me.tabletbl_aaDORDAVIOSecurityCALSAVOAll.StockCycleColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property LowCostMV() As Integer
            Get
                Return CType(Me(Me.tabletbl_aaDORDAVIOSecurityCALSAVOAll.LowCostMVColumn),Integer)
            End Get
            Set
                Me(Me.tabletbl_aaDORDAVIOSecurityCALSAVOAll.LowCostMVColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property ListedFlag() As Short
            Get
                Return CType(Me(Me.tabletbl_aaDORDAVIOSecurityCALSAVOAll.ListedFlagColumn),Short)
            End Get
            Set
                Me(Me.tabletbl_aaDORDAVIOSecurityCALSAVOAll.ListedFlagColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property IslamicFlag() As Short
            Get
                Return CType(Me(Me.tabletbl_aaDORDAVIOSecurityCALSAVOAll.IslamicFlagColumn),Short)
            End Get
            Set
                Me(Me.tabletbl_aaDORDAVIOSecurityCALSAVOAll.IslamicFlagColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property KeyInDate() As Date
            Get
                Return CType(Me(Me.tabletbl_aaDORDAVIOSecurityCALSAVOAll.KeyInDateColumn),Date)
            End Get
            Set
                Me(Me.tabletbl_aaDORDAVIOSecurityCALSAVOAll.KeyInDateColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property KeyInBy() As String
            Get
                Return CType(Me(Me.tabletbl_aaDORDAVIOSecurityCALSAVOAll.KeyInByColumn),String)
            End Get
            Set
                Me(Me.tabletbl_aaDORDAVIOSecurityCALSAVOAll.KeyInByColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property RebatableFlag() As Boolean
            Get
                Return CType(Me(Me.tabletbl_aaDORDAVIOSecurityCALSAVOAll.RebatableFlagColumn),Boolean)
            End Get
            Set
                Me(Me.tabletbl_aaDORDAVIOSecurityCALSAVOAll.RebatableFlagColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property RebateFeeRate() As Decimal
            Get
                Return CType(Me(Me.tabletbl_aaDORDAVIOSecurityCALSAVOAll.RebateFeeRateColumn),Decimal)
            End Get
            Set
                Me(Me.tabletbl_aaDORDAVIOSecurityCALSAVOAll.RebateFeeRateColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property IDSource() As Integer
            Get
                Return CType(Me(Me.tabletbl_aaDORDAVIOSecurityCALSAVOAll.IDSourceColumn),Integer)
            End Get
            Set
                Me(Me.tabletbl_aaDORDAVIOSecurityCALSAVOAll.IDSourceColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property TypeInvt() As String
            Get
                Try 
                    Return CType(Me(Me.tabletbl_aaDORDAVIOSecurityCALSAVOAll.TypeInvtColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'TypeInvt' in table 'tbl_aaDORDAVIOSecurityCALSAVOAll' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletbl_aaDORDAVIOSecurityCALSAVOAll.TypeInvtColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property SG1() As String
            Get
                Try 
                    Return CType(Me(Me.tabletbl_aaDORDAVIOSecurityCALSAVOAll.SG1Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'SG1' in table 'tbl_aaDORDAVIOSecurityCALSAVOAll' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletbl_aaDORDAVIOSecurityCALSAVOAll.SG1Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property EQTBeta() As String
            Get
                Try 
                    Return CType(Me(Me.tabletbl_aaDORDAVIOSecurityCALSAVOAll.EQTBetaColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'EQTBeta' in table 'tbl_aaDORDAVIOSecurityCALSAVOAll' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletbl_aaDORDAVIOSecurityCALSAVOAll.EQTBetaColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property FormAClass() As String
            Get
                Try 
                    Return CType(Me(Me.tabletbl_aaDORDAVIOSecurityCALSAVOAll.FormAClassColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'FormAClass' in table 'tbl_aaDORDAVIOSecurityCALSAVOAll' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletbl_aaDORDAVIOSecurityCALSAVOAll.FormAClassColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property RiskFactor() As String
            Get
                Try 
                    Return CType(Me(Me.tabletbl_aaDORDAVIOSecurityCALSAVOAll.RiskFactorColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'RiskFactor' in table 'tbl_aaDORDAVIOSecurityCALSAVOAll' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletbl_aaDORDAVIOSecurityCALSAVOAll.RiskFactorColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property LOAdmitedAsset() As String
            Get
                Try 
                    Return CType(Me(Me.tabletbl_aaDORDAVIOSecurityCALSAVOAll.LOAdmitedAssetColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'LOAdmitedAsset' in table 'tbl_aaDORDAVIOSecurityCALSAVOAll' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletbl_aaDORDAVIOSecurityCALSAVOAll.LOAdmitedAssetColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property EqtCustAddDesc() As String
            Get
                Try 
                    Return CType(Me(Me.tabletbl_aaDORDAVIOSecurityCALSAVOAll.EqtCustAddDescColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'EqtCustAddDesc' in table 'tbl_aaDORDAVIOSecurityCALSAVOAll' is DBNul"& _ 
                            "l.", e)
                End Try
            End Get
            Set
                Me(Me.tabletbl_aaDORDAVIOSecurityCALSAVOAll.EqtCustAddDescColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property EqtCustAdd1() As String
            Get
                Try 
                    Return CType(Me(Me.tabletbl_aaDORDAVIOSecurityCALSAVOAll.EqtCustAdd1Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'EqtCustAdd1' in table 'tbl_aaDORDAVIOSecurityCALSAVOAll' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletbl_aaDORDAVIOSecurityCALSAVOAll.EqtCustAdd1Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property EqtCustAdd2() As String
            Get
                Try 
                    Return CType(Me(Me.tabletbl_aaDORDAVIOSecurityCALSAVOAll.EqtCustAdd2Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'EqtCustAdd2' in table 'tbl_aaDORDAVIOSecurityCALSAVOAll' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletbl_aaDORDAVIOSecurityCALSAVOAll.EqtCustAdd2Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property EqtCustAdd3() As String
            Get
                Try 
                    Return CType(Me(Me.tabletbl_aaDORDAVIOSecurityCALSAVOAll.EqtCustAdd3Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'EqtCustAdd3' in table 'tbl_aaDORDAVIOSecurityCALSAVOAll' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletbl_aaDORDAVIOSecurityCALSAVOAll.EqtCustAdd3Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function IsTypeInvtNull() As Boolean
            Return Me.IsNull(Me.tabletbl_aaDORDAVIOSecurityCALSAVOAll.TypeInvtColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub SetTypeInvtNull()
            Me(Me.tabletbl_aaDORDAVIOSecurityCALSAVOAll.TypeInvtColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function IsSG1Null() As Boolean
            Return Me.IsNull(Me.tabletbl_aaDORDAVIOSecurityCALSAVOAll.SG1Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub SetSG1Null()
            Me(Me.tabletbl_aaDORDAVIOSecurityCALSAVOAll.SG1Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function IsEQTBetaNull() As Boolean
            Return Me.IsNull(Me.tabletbl_aaDORDAVIOSecurityCALSAVOAll.EQTBetaColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub SetEQTBetaNull()
            Me(Me.tabletbl_aaDORDAVIOSecurityCALSAVOAll.EQTBetaColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function IsFormAClassNull() As Boolean
            Return Me.IsNull(Me.tabletbl_aaDORDAVIOSecurityCALSAVOAll.FormAClassColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub SetFormAClassNull()
            Me(Me.tabletbl_aaDORDAVIOSecurityCALSAVOAll.FormAClassColumn) = Global.System.Convert.DBNull
        End Sub
        
    End Class
    
End Class
End Namespace
