Namespace RS_CALSAVOTran
Partial Public Class dsCALSAVOTran
    Inherits Global.System.Data.DataSet
    
    Partial Public Class tbl_aaDORDAVIOFundCALSAVOAllRow
        Inherits Global.System.Data.DataRow
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property qStrategyCode() As String
            Get
                Return CType(Me(Me.tabletbl_aaDORDAVIOFundCALSAVOAll.qStrategyCodeColumn),String)
            End Get
            Set
                Me(Me.tabletbl_aaDORDAVIOFundCALSAVOAll.qStrategyCodeColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property SkipAmortAccre() As Integer
            Get
                Return CType(Me(Me.tabletbl_aaDORDAVIOFundCALSAVOAll.SkipAmortAccreColumn),Integer)
            End Get
            Set
                Me(Me.tabletbl_aaDORDAVIOFundCALSAVOAll.SkipAmortAccreColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property IncPurificationFlag() As Boolean
            Get
                Return CType(Me(Me.tabletbl_aaDORDAVIOFundCALSAVOAll.IncPurificationFlagColumn),Boolean)
            End Get
            Set
                Me(Me.tabletbl_aaDORDAVIOFundCALSAVOAll.IncPurificationFlagColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property FundCategory() As String
            Get
                Try 
                    Return CType(Me(Me.tabletbl_aaDORDAVIOFundCALSAVOAll.FundCategoryColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'FundCategory' in table 'tbl_aaDORDAVIOFundCALSAVOAll' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletbl_aaDORDAVIOFundCALSAVOAll.FundCategoryColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property IcssGroup() As String
            Get
                Try 
                    Return CType(Me(Me.tabletbl_aaDORDAVIOFundCALSAVOAll.IcssGroupColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'IcssGroup' in table 'tbl_aaDORDAVIOFundCALSAVOAll' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletbl_aaDORDAVIOFundCALSAVOAll.IcssGroupColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property Internal() As String
            Get
                Try 
                    Return CType(Me(Me.tabletbl_aaDORDAVIOFundCALSAVOAll.InternalColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Internal' in table 'tbl_aaDORDAVIOFundCALSAVOAll' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletbl_aaDORDAVIOFundCALSAVOAll.InternalColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property LipperCode() As String
            Get
                Try 
                    Return CType(Me(Me.tabletbl_aaDORDAVIOFundCALSAVOAll.LipperCodeColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'LipperCode' in table 'tbl_aaDORDAVIOFundCALSAVOAll' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletbl_aaDORDAVIOFundCALSAVOAll.LipperCodeColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property Purpose() As String
            Get
                Try 
                    Return CType(Me(Me.tabletbl_aaDORDAVIOFundCALSAVOAll.PurposeColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Purpose' in table 'tbl_aaDORDAVIOFundCALSAVOAll' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletbl_aaDORDAVIOFundCALSAVOAll.PurposeColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property ValuationFundGrp() As String
            Get
                Try 
                    Return CType(Me(Me.tabletbl_aaDORDAVIOFundCALSAVOAll.ValuationFundGrpColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'ValuationFundGrp' in table 'tbl_aaDORDAVIOFundCALSAVOAll' is DBNu"& _ 
                            "ll.", e)
                End Try
            End Get
            Set
                Me(Me.tabletbl_aaDORDAVIOFundCALSAVOAll.ValuationFundGrpColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property FundServiceChg() As String
            Get
                Try 
                    Return CType(Me(Me.tabletbl_aaDORDAVIOFundCALSAVOAll.FundServiceChgColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'FundServiceChg' in table 'tbl_aaDORDAVIOFundCALSAVOAll' is DBNu"& _ 
                            "ll.", e)
                End Try
            End Get
            Set
                Me(Me.tabletbl_aaDORDAVIOFundCALSAVOAll.FundServiceChgColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property ClientType() As String
            Get
                Try 
                    Return CType(Me(Me.tabletbl_aaDORDAVIOFundCALSAVOAll.ClientTypeColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'ClientType' in table 'tbl_aaDORDAVIOFundCALSAVOAll' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletbl_aaDORDAVIOFundCALSAVOAll.ClientTypeColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property ClientRegion() As String
            Get
                Try 
                    Return CType(Me(Me.tabletbl_aaDORDAVIOFundCALSAVOAll.ClientRegionColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'ClientRegion' in table 'tbl_aaDORDAVIOFundCALSAVOAll' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletbl_aaDORDAVIOFundCALSAVOAll.ClientRegionColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property UPMultiClassType() As Short
            Get
                Return CType(Me(Me.tabletbl_aaDORDAVIOFundCALSAVOAll.UPMultiClassTypeColumn),Short)
            End Get
            Set
                Me(Me.tabletbl_aaDORDAVIOFundCALSAVOAll.UPMultiClassTypeColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function IsFundCategoryNull() As Boolean
            Return Me.IsNull(Me.tabletbl_aaDORDAVIOFundCALSAVOAll.FundCategoryColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub SetFundCategoryNull()
            Me(Me.tabletbl_aaDORDAVIOFundCALSAVOAll.FundCategoryColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function IsIcssGroupNull() As Boolean
            Return Me.IsNull(Me.tabletbl_aaDORDAVIOFundCALSAVOAll.IcssGroupColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub SetIcssGroupNull()
            Me(Me.tabletbl_aaDORDAVIOFundCALSAVOAll.IcssGroupColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function IsInternalNull() As Boolean
            Return Me.IsNull(Me.tabletbl_aaDORDAVIOFundCALSAVOAll.InternalColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub SetInternalNull()
            Me(Me.tabletbl_aaDORDAVIOFundCALSAVOAll.InternalColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function IsLipperCodeNull() As Boolean
            Return Me.IsNull(Me.tabletbl_aaDORDAVIOFundCALSAVOAll.LipperCodeColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub SetLipperCodeNull()
            Me(Me.tabletbl_aaDORDAVIOFundCALSAVOAll.LipperCodeColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function IsPurposeNull() As Boolean
            Return Me.IsNull(Me.tabletbl_aaDORDAVIOFundCALSAVOAll.PurposeColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub SetPurposeNull()
            Me(Me.tabletbl_aaDORDAVIOFundCALSAVOAll.PurposeColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function IsValuationFundGrpNull() As Boolean
            Return Me.IsNull(Me.tabletbl_aaDORDAVIOFundCALSAVOAll.ValuationFundGrpColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub SetValuationFundGrpNull()
            Me(Me.tabletbl_aaDORDAVIOFundCALSAVOAll.ValuationFundGrpColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function IsFundServiceChgNull() As Boolean
            Return Me.IsNull(Me.tabletbl_aaDORDAVIOFundCALSAVOAll.FundServiceChgColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub SetFundServiceChgNull()
            Me(Me.tabletbl_aaDORDAVIOFundCALSAVOAll.FundServiceChgColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function IsClientTypeNull() As Boolean
            Return Me.IsNull(Me.tabletbl_aaDORDAVIOFundCALSAVOAll.ClientTypeColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub SetClientTypeNull()
            Me(Me.tabletbl_aaDORDAVIOFundCALSAVOAll.ClientTypeColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function IsClientRegionNull() As Boolean
            Return Me.IsNull(Me.tabletbl_aaDORDAVIOFundCALSAVOAll.ClientRegionColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub SetClientRegionNull()
            Me(Me.tabletbl_aaDORDAVIOFundCALSAVOAll.ClientRegionColumn) = Global.System.Convert.DBNull
        End Sub
    End Class
    
    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    Public Class aaDORDAVIOFundGrpCalsavoRow
        Inherits Global.System.Data.DataRow
        
        Private tableaaDORDAVIOFundGrpCalsavo As aaDORDAVIOFundGrpCalsavoDataTable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tableaaDORDAVIOFundGrpCalsavo = CType(Me.Table,aaDORDAVIOFundGrpCalsavoDataTable)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property qFundGrpCode() As String
            Get
                Return CType(Me(Me.tableaaDORDAVIOFundGrpCalsavo.qFundGrpCodeColumn),String)
            End Get
            Set
                Me(Me.tableaaDORDAVIOFundGrpCalsavo.qFundGrpCodeColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property FundGrpName() As String
            Get
                Return CType(Me(Me.tableaaDORDAVIOFundGrpCalsavo.FundGrpNameColumn),String)
            End Get
            Set
                Me(Me.tableaaDORDAVIOFundGrpCalsavo.FundGrpNameColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property FundGrpPrefix() As String
            Get
                Return CType(Me(Me.tableaaDORDAVIOFundGrpCalsavo.FundGrpPrefixColumn),String)
            End Get
            Set
                Me(Me.tableaaDORDAVIOFundGrpCalsavo.FundGrpPrefixColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property FundGrpPrefixMap() As String
            Get
                Return CType(Me(Me.tableaaDORDAVIOFundGrpCalsavo.FundGrpPrefixMapColumn),String)
            End Get
            Set
                Me(Me.tableaaDORDAVIOFundGrpCalsavo.FundGrpPrefixMapColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property FundGrpType() As String
            Get
                Return CType(Me(Me.tableaaDORDAVIOFundGrpCalsavo.FundGrpTypeColumn),String)
            End Get
            Set
                Me(Me.tableaaDORDAVIOFundGrpCalsavo.FundGrpTypeColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property KeyInDate() As Date
            Get
                Return CType(Me(Me.tableaaDORDAVIOFundGrpCalsavo.KeyInDateColumn),Date)
            End Get
            Set
                Me(Me.tableaaDORDAVIOFundGrpCalsavo.KeyInDateColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property KeyInBy() As String
            Get
                Return CType(Me(Me.tableaaDORDAVIOFundGrpCalsavo.KeyInByColumn),String)
            End Get
            Set
                Me(Me.tableaaDORDAVIOFundGrpCalsavo.KeyInByColumn) = value
            End Set
        End Property
        
    End Class
    
    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    Public Class paaDORDAVIOSecurityCalsavoLookUpRow
        Inherits Global.System.Data.DataRow
        
        Private tablepaaDORDAVIOSecurityCalsavoLookUp As paaDORDAVIOSecurityCalsavoLookUpDataTable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tablepaaDORDAVIOSecurityCalsavoLookUp = CType(Me.Table,paaDORDAVIOSecurityCalsavoLookUpDataTable)
        End Sub
        
    End Class
    
    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    Public Class aaDORDAVIOTaxPayerCalsavoRow
        Inherits Global.System.Data.DataRow
        
        Private tableaaDORDAVIOTaxPayerCalsavo As aaDORDAVIOTaxPayerCalsavoDataTable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tableaaDORDAVIOTaxPayerCalsavo = CType(Me.Table,aaDORDAVIOTaxPayerCalsavoDataTable)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property qClientCode() As String
            Get
                Return CType(Me(Me.tableaaDORDAVIOTaxPayerCalsavo.qClientCodeColumn),String)
            End Get
            Set
                Me(Me.tableaaDORDAVIOTaxPayerCalsavo.qClientCodeColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property qControlPersonCode() As String
            Get
                Return CType(Me(Me.tableaaDORDAVIOTaxPayerCalsavo.qControlPersonCodeColumn),String)
            End Get
            Set
                Me(Me.tableaaDORDAVIOTaxPayerCalsavo.qControlPersonCodeColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property qCountryID() As String
            Get
                Return CType(Me(Me.tableaaDORDAVIOTaxPayerCalsavo.qCountryIDColumn),String)
            End Get
            Set
                Me(Me.tableaaDORDAVIOTaxPayerCalsavo.qCountryIDColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property TIN() As String
            Get
                Return CType(Me(Me.tableaaDORDAVIOTaxPayerCalsavo.TINColumn),String)
            End Get
            Set
                Me(Me.tableaaDORDAVIOTaxPayerCalsavo.TINColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property Reason() As String
            Get
                Return CType(Me(Me.tableaaDORDAVIOTaxPayerCalsavo.ReasonColumn),String)
            End Get
            Set
                Me(Me.tableaaDORDAVIOTaxPayerCalsavo.ReasonColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property ReasonDetails() As String
            Get
                Return CType(Me(Me.tableaaDORDAVIOTaxPayerCalsavo.ReasonDetailsColumn),String)
            End Get
            Set
                Me(Me.tableaaDORDAVIOTaxPayerCalsavo.ReasonDetailsColumn) = value
            End Set
        End Property
        
    End Class
    
    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    Partial Public Class aaDORDAVIOSecurityCalsavoRow
        Inherits Global.System.Data.DataRow
        
        Private tableaaDORDAVIOSecurityCalsavo As aaDORDAVIOSecurityCalsavoDataTable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tableaaDORDAVIOSecurityCalsavo = CType(Me.Table,aaDORDAVIOSecurityCalsavoDataTable)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property qStockCode() As String
            Get
                Return CType(Me(Me.tableaaDORDAVIOSecurityCalsavo.qStockCodeColumn),String)
            End Get
            Set
                Me(Me.tableaaDORDAVIOSecurityCalsavo.qStockCodeColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property qEqtLink() As String
            Get
                Return CType(Me(Me.tableaaDORDAVIOSecurityCalsavo.qEqtLinkColumn),String)
            End Get
            Set
                Me(Me.tableaaDORDAVIOSecurityCalsavo.qEqtLinkColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property qBndLink() As String
            Get
                Return CType(Me(Me.tableaaDORDAVIOSecurityCalsavo.qBndLinkColumn),String)
            End Get
            Set
                Me(Me.tableaaDORDAVIOSecurityCalsavo.qBndLinkColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property qCshLink() As String
            Get
                Return CType(Me(Me.tableaaDORDAVIOSecurityCalsavo.qCshLinkColumn),String)
            End Get
            Set
                Me(Me.tableaaDORDAVIOSecurityCalsavo.qCshLinkColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property qDerLink() As String
            Get
                Return CType(Me(Me.tableaaDORDAVIOSecurityCalsavo.qDerLinkColumn),String)
            End Get
            Set
                Me(Me.tableaaDORDAVIOSecurityCalsavo.qDerLinkColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property ISINCode() As String
            Get
                Return CType(Me(Me.tableaaDORDAVIOSecurityCalsavo.ISINCodeColumn),String)
            End Get
            Set
                Me(Me.tableaaDORDAVIOSecurityCalsavo.ISINCodeColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property qAssetClass() As String
            Get
                Return CType(Me(Me.tableaaDORDAVIOSecurityCalsavo.qAssetClassColumn),String)
            End Get
            Set
                Me(Me.tableaaDORDAVIOSecurityCalsavo.qAssetClassColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property ComplianceAssetClass() As String
            Get
                Return CType(Me(Me.tableaaDORDAVIOSecurityCalsavo.ComplianceAssetClassColumn),String)
            End Get
            Set
                Me(Me.tableaaDORDAVIOSecurityCalsavo.ComplianceAssetClassColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property StockName() As String
            Get
                Return CType(Me(Me.tableaaDORDAVIOSecurityCalsavo.StockNameColumn),String)
            End Get
            Set
                Me(Me.tableaaDORDAVIOSecurityCalsavo.StockNameColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property Description() As String
            Get
                Return CType(Me(Me.tableaaDORDAVIOSecurityCalsavo.DescriptionColumn),String)
            End Get
            Set
                Me(Me.tableaaDORDAVIOSecurityCalsavo.DescriptionColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property qProductType() As String
            Get
                Return CType(Me(Me.tableaaDORDAVIOSecurityCalsavo.qProductTypeColumn),String)
            End Get
            Set
                Me(Me.tableaaDORDAVIOSecurityCalsavo.qProductTypeColumn) = value
            End Set
        End Property
        
    End Class
    
End Class
End Namespace
