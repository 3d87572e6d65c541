Namespace RS_UtilityService
Partial Public Class DsProGenFo
    Inherits Global.System.Data.DataSet
    
    Partial Public Class SELDALIX_MstClientRow
        Inherits Global.System.Data.DataRow
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub SetoccupationNull()
            Me(Me.tableSELDALIX_MstClient.occupationColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function IsEmployerNull() As Boolean
            Return Me.IsNull(Me.tableSELDALIX_MstClient.EmployerColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub SetEmployerNull()
            Me(Me.tableSELDALIX_MstClient.EmployerColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function Issource_of_fundsNull() As Boolean
            Return Me.IsNull(Me.tableSELDALIX_MstClient.source_of_fundsColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub Setsource_of_fundsNull()
            Me(Me.tableSELDALIX_MstClient.source_of_fundsColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function Issource_of_funds_remarksNull() As Boolean
            Return Me.IsNull(Me.tableSELDALIX_MstClient.source_of_funds_remarksColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub Setsource_of_funds_remarksNull()
            Me(Me.tableSELDALIX_MstClient.source_of_funds_remarksColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function Ismom_maid_nameNull() As Boolean
            Return Me.IsNull(Me.tableSELDALIX_MstClient.mom_maid_nameColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub Setmom_maid_nameNull()
            Me(Me.tableSELDALIX_MstClient.mom_maid_nameColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function Isinc_prov_relNull() As Boolean
            Return Me.IsNull(Me.tableSELDALIX_MstClient.inc_prov_relColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub Setinc_prov_relNull()
            Me(Me.tableSELDALIX_MstClient.inc_prov_relColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function IsepfssNull() As Boolean
            Return Me.IsNull(Me.tableSELDALIX_MstClient.epfssColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub SetepfssNull()
            Me(Me.tableSELDALIX_MstClient.epfssColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function Iscrs_ind_clntNull() As Boolean
            Return Me.IsNull(Me.tableSELDALIX_MstClient.crs_ind_clntColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub Setcrs_ind_clntNull()
            Me(Me.tableSELDALIX_MstClient.crs_ind_clntColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function Iscrs_ind_fr_tax_residentNull() As Boolean
            Return Me.IsNull(Me.tableSELDALIX_MstClient.crs_ind_fr_tax_residentColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub Setcrs_ind_fr_tax_residentNull()
            Me(Me.tableSELDALIX_MstClient.crs_ind_fr_tax_residentColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function Iscrs_cp_fr_tax_residentNull() As Boolean
            Return Me.IsNull(Me.tableSELDALIX_MstClient.crs_cp_fr_tax_residentColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub Setcrs_cp_fr_tax_residentNull()
            Me(Me.tableSELDALIX_MstClient.crs_cp_fr_tax_residentColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function Isis_cooling_offNull() As Boolean
            Return Me.IsNull(Me.tableSELDALIX_MstClient.is_cooling_offColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub Setis_cooling_offNull()
            Me(Me.tableSELDALIX_MstClient.is_cooling_offColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function IsmaritalNull() As Boolean
            Return Me.IsNull(Me.tableSELDALIX_MstClient.maritalColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub SetmaritalNull()
            Me(Me.tableSELDALIX_MstClient.maritalColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function IsOP_ipNull() As Boolean
            Return Me.IsNull(Me.tableSELDALIX_MstClient.OP_ipColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub SetOP_ipNull()
            Me(Me.tableSELDALIX_MstClient.OP_ipColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function Isold_ic_typeNull() As Boolean
            Return Me.IsNull(Me.tableSELDALIX_MstClient.old_ic_typeColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub Setold_ic_typeNull()
            Me(Me.tableSELDALIX_MstClient.old_ic_typeColumn) = Global.System.Convert.DBNull
        End Sub
    End Class
    
    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
    Public Class TmpFENNODEX_AIMS_TradeImport_SecRow
        Inherits Global.System.Data.DataRow
        
        Private tableTmpFENNODEX_AIMS_TradeImport_Sec As TmpFENNODEX_AIMS_TradeImport_SecDataTable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tableTmpFENNODEX_AIMS_TradeImport_Sec = CType(Me.Table,TmpFENNODEX_AIMS_TradeImport_SecDataTable)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property ID As Integer
            Get
                Return CType(Me(Me.tableTmpFENNODEX_AIMS_TradeImport_Sec.IDColumn),Integer)
            End Get
            Set
                Me(Me.tableTmpFENNODEX_AIMS_TradeImport_Sec.IDColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property SecID As String
            Get
                Try 
                    Return CType(Me(Me.tableTmpFENNODEX_AIMS_TradeImport_Sec.SecIDColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'SecID' in table 'TmpFENNODEX_AIMS_TradeImport_Sec' is DBNull.", e) 
                End Try
            End Get
            Set
                Me(Me.tableTmpFENNODEX_AIMS_TradeImport_Sec.SecIDColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property SecCcy As String
            Get
                Try 
                    Return CType(Me(Me.tableTmpFENNODEX_AIMS_TradeImport_Sec.SecCcyColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'SecCcy' in table 'TmpFENNODEX_AIMS_TradeImport_Sec' is DBNull.", e) 
                End Try
            End Get
            Set
                Me(Me.tableTmpFENNODEX_AIMS_TradeImport_Sec.SecCcyColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property FileName As String
            Get
                Try 
                    Return CType(Me(Me.tableTmpFENNODEX_AIMS_TradeImport_Sec.FileNameColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'FileName' in table 'TmpFENNODEX_AIMS_TradeImport_Sec' is DBNull.", e) 
                End Try
            End Get
            Set
                Me(Me.tableTmpFENNODEX_AIMS_TradeImport_Sec.FileNameColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property ImportDate As Date
            Get
                Try 
                    Return CType(Me(Me.tableTmpFENNODEX_AIMS_TradeImport_Sec.ImportDateColumn),Date)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'ImportDate' in table 'TmpFENNODEX_AIMS_TradeImport_Sec' is DBNull.", e) 
                End Try
            End Get
            Set
                Me(Me.tableTmpFENNODEX_AIMS_TradeImport_Sec.ImportDateColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function IsSecIDNull() As Boolean
            Return Me.IsNull(Me.tableTmpFENNODEX_AIMS_TradeImport_Sec.SecIDColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub SetSecIDNull()
            Me(Me.tableTmpFENNODEX_AIMS_TradeImport_Sec.SecIDColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function IsSecCcyNull() As Boolean
            Return Me.IsNull(Me.tableTmpFENNODEX_AIMS_TradeImport_Sec.SecCcyColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub SetSecCcyNull()
            Me(Me.tableTmpFENNODEX_AIMS_TradeImport_Sec.SecCcyColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function IsFileNameNull() As Boolean
            Return Me.IsNull(Me.tableTmpFENNODEX_AIMS_TradeImport_Sec.FileNameColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub SetFileNameNull()
            Me(Me.tableTmpFENNODEX_AIMS_TradeImport_Sec.FileNameColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function IsImportDateNull() As Boolean
            Return Me.IsNull(Me.tableTmpFENNODEX_AIMS_TradeImport_Sec.ImportDateColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub SetImportDateNull()
            Me(Me.tableTmpFENNODEX_AIMS_TradeImport_Sec.ImportDateColumn) = Global.System.Convert.DBNull
        End Sub
    End Class
    
    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
    Public Class SELDALIX_SyncAmlataggingToFundGrpAssignRow
        Inherits Global.System.Data.DataRow
        
        Private tableSELDALIX_SyncAmlataggingToFundGrpAssign As SELDALIX_SyncAmlataggingToFundGrpAssignDataTable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tableSELDALIX_SyncAmlataggingToFundGrpAssign = CType(Me.Table,SELDALIX_SyncAmlataggingToFundGrpAssignDataTable)
        End Sub
        
    End Class
    
    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
    Partial Public Class TmpFENNODEX_AIMS_TradeImportRow
        Inherits Global.System.Data.DataRow
        
        Private tableTmpFENNODEX_AIMS_TradeImport As TmpFENNODEX_AIMS_TradeImportDataTable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tableTmpFENNODEX_AIMS_TradeImport = CType(Me.Table,TmpFENNODEX_AIMS_TradeImportDataTable)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property ID As Integer
            Get
                Return CType(Me(Me.tableTmpFENNODEX_AIMS_TradeImport.IDColumn),Integer)
            End Get
            Set
                Me(Me.tableTmpFENNODEX_AIMS_TradeImport.IDColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property FundName As String
            Get
                Try 
                    Return CType(Me(Me.tableTmpFENNODEX_AIMS_TradeImport.FundNameColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'FundName' in table 'TmpFENNODEX_AIMS_TradeImport' is DBNull.", e) 
                End Try
            End Get
            Set
                Me(Me.tableTmpFENNODEX_AIMS_TradeImport.FundNameColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property StockCode As String
            Get
                Try 
                    Return CType(Me(Me.tableTmpFENNODEX_AIMS_TradeImport.StockCodeColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'StockCode' in table 'TmpFENNODEX_AIMS_TradeImport' is DBNull.", e) 
                End Try
            End Get
            Set
                Me(Me.tableTmpFENNODEX_AIMS_TradeImport.StockCodeColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property BuySellFlag As String
            Get
                Try 
                    Return CType(Me(Me.tableTmpFENNODEX_AIMS_TradeImport.BuySellFlagColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'BuySellFlag' in table 'TmpFENNODEX_AIMS_TradeImport' is DBNull.", e) 
                End Try
            End Get
            Set
                Me(Me.tableTmpFENNODEX_AIMS_TradeImport.BuySellFlagColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property TradeDate As Date
            Get
                Try 
                    Return CType(Me(Me.tableTmpFENNODEX_AIMS_TradeImport.TradeDateColumn),Date)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'TradeDate' in table 'TmpFENNODEX_AIMS_TradeImport' is DBNull.", e) 
                End Try
            End Get
            Set
                Me(Me.tableTmpFENNODEX_AIMS_TradeImport.TradeDateColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property SettleDate As Date
            Get
                Try 
                    Return CType(Me(Me.tableTmpFENNODEX_AIMS_TradeImport.SettleDateColumn),Date)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'SettleDate' in table 'TmpFENNODEX_AIMS_TradeImport' is DBNull.", e) 
                End Try
            End Get
            Set
                Me(Me.tableTmpFENNODEX_AIMS_TradeImport.SettleDateColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property Quantity As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableTmpFENNODEX_AIMS_TradeImport.QuantityColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Quantity' in table 'TmpFENNODEX_AIMS_TradeImport' is DBNull.", e) 
                End Try
            End Get
            Set
                Me(Me.tableTmpFENNODEX_AIMS_TradeImport.QuantityColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property TotalAmount As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableTmpFENNODEX_AIMS_TradeImport.TotalAmountColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'TotalAmount' in table 'TmpFENNODEX_AIMS_TradeImport' is DBNu"& _ 
                            "ll.", e) 
                End Try
            End Get
            Set
                Me(Me.tableTmpFENNODEX_AIMS_TradeImport.TotalAmountColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property TotalAccInt As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableTmpFENNODEX_AIMS_TradeImport.TotalAccIntColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'TotalAccInt' in table 'TmpFENNODEX_AIMS_TradeImport' is DBNu"& _ 
                            "ll.", e) 
                End Try
            End Get
            Set
                Me(Me.tableTmpFENNODEX_AIMS_TradeImport.TotalAccIntColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property Brokerage As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableTmpFENNODEX_AIMS_TradeImport.BrokerageColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Brokerage' in table 'TmpFENNODEX_AIMS_TradeImport' is DBNu"& _ 
                            "ll.", e) 
                End Try
            End Get
            Set
                Me(Me.tableTmpFENNODEX_AIMS_TradeImport.BrokerageColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property Broker As String
            Get
                Try 
                    Return CType(Me(Me.tableTmpFENNODEX_AIMS_TradeImport.BrokerColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Broker' in table 'TmpFENNODEX_AIMS_TradeImport' is DBNull.", e) 
                End Try
            End Get
            Set
                Me(Me.tableTmpFENNODEX_AIMS_TradeImport.BrokerColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property Trustee As String
            Get
                Try 
                    Return CType(Me(Me.tableTmpFENNODEX_AIMS_TradeImport.TrusteeColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Trustee' in table 'TmpFENNODEX_AIMS_TradeImport' is DBNull."& _ 
                            "", e) 
                End Try
            End Get
            Set
                Me(Me.tableTmpFENNODEX_AIMS_TradeImport.TrusteeColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property StampDuty As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableTmpFENNODEX_AIMS_TradeImport.StampDutyColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'StampDuty' in table 'TmpFENNODEX_AIMS_TradeImport' is DBNul"& _ 
                            "l.", e) 
                End Try
            End Get
            Set
                Me(Me.tableTmpFENNODEX_AIMS_TradeImport.StampDutyColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property ClearingFee As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableTmpFENNODEX_AIMS_TradeImport.ClearingFeeColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'ClearingFee' in table 'TmpFENNODEX_AIMS_TradeImport' is DBN"& _ 
                            "ull.", e) 
                End Try
            End Get
            Set
                Me(Me.tableTmpFENNODEX_AIMS_TradeImport.ClearingFeeColumn) = value
            End Set
        End Property
        
    End Class
    
End Class
End Namespace
