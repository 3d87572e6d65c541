Namespace RS_AssetClassPricingService
'''<summary>
'''Represents a strongly typed in-memory cache of data.
'''</summary>
Partial Public Class DsProGenAc
    Inherits Global.System.Data.DataSet
    
    Partial Public Class pBoAAAACUnitPricingTrnSelectNAVNStrategyRow
        Inherits Global.System.Data.DataRow
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function Ispool7Null() As Boolean
            Return Me.IsNull(Me.tablepBoAAAACUnitPricingTrnSelectNAVNStrategy.pool7Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub Setpool7Null()
            Me(Me.tablepBoAAAACUnitPricingTrnSelectNAVNStrategy.pool7Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function Ispool8Null() As Boolean
            Return Me.IsNull(Me.tablepBoAAAACUnitPricingTrnSelectNAVNStrategy.pool8Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub Setpool8Null()
            Me(Me.tablepBoAAAACUnitPricingTrnSelectNAVNStrategy.pool8Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function Ispool9Null() As Boolean
            Return Me.IsNull(Me.tablepBoAAAACUnitPricingTrnSelectNAVNStrategy.pool9Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub Setpool9Null()
            Me(Me.tablepBoAAAACUnitPricingTrnSelectNAVNStrategy.pool9Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function Ispool10Null() As Boolean
            Return Me.IsNull(Me.tablepBoAAAACUnitPricingTrnSelectNAVNStrategy.pool10Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub Setpool10Null()
            Me(Me.tablepBoAAAACUnitPricingTrnSelectNAVNStrategy.pool10Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function IsExtraPoolNull() As Boolean
            Return Me.IsNull(Me.tablepBoAAAACUnitPricingTrnSelectNAVNStrategy.ExtraPoolColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub SetExtraPoolNull()
            Me(Me.tablepBoAAAACUnitPricingTrnSelectNAVNStrategy.ExtraPoolColumn) = Global.System.Convert.DBNull
        End Sub
    End Class
    
    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    Public Class sp_CalcACPoolPriceRow
        Inherits Global.System.Data.DataRow
        
        Private tablesp_CalcACPoolPrice As sp_CalcACPoolPriceDataTable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tablesp_CalcACPoolPrice = CType(Me.Table,sp_CalcACPoolPriceDataTable)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property Pools() As String
            Get
                Try 
                    Return CType(Me(Me.tablesp_CalcACPoolPrice.PoolsColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Pools' in table 'sp_CalcACPoolPrice' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablesp_CalcACPoolPrice.PoolsColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property PoolPrice() As Double
            Get
                Try 
                    Return CType(Me(Me.tablesp_CalcACPoolPrice.PoolPriceColumn),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'PoolPrice' in table 'sp_CalcACPoolPrice' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablesp_CalcACPoolPrice.PoolPriceColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function IsPoolsNull() As Boolean
            Return Me.IsNull(Me.tablesp_CalcACPoolPrice.PoolsColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub SetPoolsNull()
            Me(Me.tablesp_CalcACPoolPrice.PoolsColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function IsPoolPriceNull() As Boolean
            Return Me.IsNull(Me.tablesp_CalcACPoolPrice.PoolPriceColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub SetPoolPriceNull()
            Me(Me.tablesp_CalcACPoolPrice.PoolPriceColumn) = Global.System.Convert.DBNull
        End Sub
    End Class
    
    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    Public Class pBoAAAACFundPoolAssignedGroupByPoolIDRow
        Inherits Global.System.Data.DataRow
        
        Private tablepBoAAAACFundPoolAssignedGroupByPoolID As pBoAAAACFundPoolAssignedGroupByPoolIDDataTable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tablepBoAAAACFundPoolAssignedGroupByPoolID = CType(Me.Table,pBoAAAACFundPoolAssignedGroupByPoolIDDataTable)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property qPoolID() As String
            Get
                Return CType(Me(Me.tablepBoAAAACFundPoolAssignedGroupByPoolID.qPoolIDColumn),String)
            End Get
            Set
                Me(Me.tablepBoAAAACFundPoolAssignedGroupByPoolID.qPoolIDColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property PoolIDName() As String
            Get
                Return CType(Me(Me.tablepBoAAAACFundPoolAssignedGroupByPoolID.PoolIDNameColumn),String)
            End Get
            Set
                Me(Me.tablepBoAAAACFundPoolAssignedGroupByPoolID.PoolIDNameColumn) = value
            End Set
        End Property
    End Class
    
    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    Public Class BoAAAACPoolDataTrnRow
        Inherits Global.System.Data.DataRow
        
        Private tableBoAAAACPoolDataTrn As BoAAAACPoolDataTrnDataTable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tableBoAAAACPoolDataTrn = CType(Me.Table,BoAAAACPoolDataTrnDataTable)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property ValueDate() As Date
            Get
                Return CType(Me(Me.tableBoAAAACPoolDataTrn.ValueDateColumn),Date)
            End Get
            Set
                Me(Me.tableBoAAAACPoolDataTrn.ValueDateColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property qPoolID() As String
            Get
                Return CType(Me(Me.tableBoAAAACPoolDataTrn.qPoolIDColumn),String)
            End Get
            Set
                Me(Me.tableBoAAAACPoolDataTrn.qPoolIDColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property Pools() As String
            Get
                Return CType(Me(Me.tableBoAAAACPoolDataTrn.PoolsColumn),String)
            End Get
            Set
                Me(Me.tableBoAAAACPoolDataTrn.PoolsColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property qFundCode() As String
            Get
                Return CType(Me(Me.tableBoAAAACPoolDataTrn.qFundCodeColumn),String)
            End Get
            Set
                Me(Me.tableBoAAAACPoolDataTrn.qFundCodeColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property PoolValue() As Decimal
            Get
                Return CType(Me(Me.tableBoAAAACPoolDataTrn.PoolValueColumn),Decimal)
            End Get
            Set
                Me(Me.tableBoAAAACPoolDataTrn.PoolValueColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property PoolInvValue() As Decimal
            Get
                Return CType(Me(Me.tableBoAAAACPoolDataTrn.PoolInvValueColumn),Decimal)
            End Get
            Set
                Me(Me.tableBoAAAACPoolDataTrn.PoolInvValueColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property CashBalance() As Decimal
            Get
                Return CType(Me(Me.tableBoAAAACPoolDataTrn.CashBalanceColumn),Decimal)
            End Get
            Set
                Me(Me.tableBoAAAACPoolDataTrn.CashBalanceColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property TotTargetVal() As Decimal
            Get
                Return CType(Me(Me.tableBoAAAACPoolDataTrn.TotTargetValColumn),Decimal)
            End Get
            Set
                Me(Me.tableBoAAAACPoolDataTrn.TotTargetValColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property Capital() As Decimal
            Get
                Return CType(Me(Me.tableBoAAAACPoolDataTrn.CapitalColumn),Decimal)
            End Get
            Set
                Me(Me.tableBoAAAACPoolDataTrn.CapitalColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property Unit() As Decimal
            Get
                Return CType(Me(Me.tableBoAAAACPoolDataTrn.UnitColumn),Decimal)
            End Get
            Set
                Me(Me.tableBoAAAACPoolDataTrn.UnitColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property PoolRatio() As Double
            Get
                Return CType(Me(Me.tableBoAAAACPoolDataTrn.PoolRatioColumn),Double)
            End Get
            Set
                Me(Me.tableBoAAAACPoolDataTrn.PoolRatioColumn) = value
            End Set
        End Property
    End Class
    
    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    Public Class pBoAAAACUnitPricingTrnSelectACTrnNStrategyRow
        Inherits Global.System.Data.DataRow
        
        Private tablepBoAAAACUnitPricingTrnSelectACTrnNStrategy As pBoAAAACUnitPricingTrnSelectACTrnNStrategyDataTable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tablepBoAAAACUnitPricingTrnSelectACTrnNStrategy = CType(Me.Table,pBoAAAACUnitPricingTrnSelectACTrnNStrategyDataTable)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property TrnType() As String
            Get
                Try 
                    Return CType(Me(Me.tablepBoAAAACUnitPricingTrnSelectACTrnNStrategy.TrnTypeColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'TrnType' in table 'pBoAAAACUnitPricingTrnSelectACTrnNStrategy'"& _ 
                            " is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablepBoAAAACUnitPricingTrnSelectACTrnNStrategy.TrnTypeColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property uFundCode() As String
            Get
                Try 
                    Return CType(Me(Me.tablepBoAAAACUnitPricingTrnSelectACTrnNStrategy.uFundCodeColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'uFundCode' in table 'pBoAAAACUnitPricingTrnSelectACTrnNStrate"& _ 
                            "gy' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablepBoAAAACUnitPricingTrnSelectACTrnNStrategy.uFundCodeColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property uFundName() As String
            Get
                Try 
                    Return CType(Me(Me.tablepBoAAAACUnitPricingTrnSelectACTrnNStrategy.uFundNameColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'uFundName' in table 'pBoAAAACUnitPricingTrnSelectACTrnNStrate"& _ 
                            "gy' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablepBoAAAACUnitPricingTrnSelectACTrnNStrategy.uFundNameColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property qPoolID() As String
            Get
                Try 
                    Return CType(Me(Me.tablepBoAAAACUnitPricingTrnSelectACTrnNStrategy.qPoolIDColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'qPoolID' in table 'pBoAAAACUnitPricingTrnSelectACTrnNStrategy'"& _ 
                            " is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablepBoAAAACUnitPricingTrnSelectACTrnNStrategy.qPoolIDColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property ValueDate() As Date
            Get
                Try 
                    Return CType(Me(Me.tablepBoAAAACUnitPricingTrnSelectACTrnNStrategy.ValueDateColumn),Date)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'ValueDate' in table 'pBoAAAACUnitPricingTrnSelectACTrnNStrate"& _ 
                            "gy' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablepBoAAAACUnitPricingTrnSelectACTrnNStrategy.ValueDateColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property CloseFlag() As String
            Get
                Try 
                    Return CType(Me(Me.tablepBoAAAACUnitPricingTrnSelectACTrnNStrategy.CloseFlagColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'CloseFlag' in table 'pBoAAAACUnitPricingTrnSelectACTrnNStrate"& _ 
                            "gy' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablepBoAAAACUnitPricingTrnSelectACTrnNStrategy.CloseFlagColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function IsTrnTypeNull() As Boolean
            Return Me.IsNull(Me.tablepBoAAAACUnitPricingTrnSelectACTrnNStrategy.TrnTypeColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub SetTrnTypeNull()
            Me(Me.tablepBoAAAACUnitPricingTrnSelectACTrnNStrategy.TrnTypeColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function IsuFundCodeNull() As Boolean
            Return Me.IsNull(Me.tablepBoAAAACUnitPricingTrnSelectACTrnNStrategy.uFundCodeColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub SetuFundCodeNull()
            Me(Me.tablepBoAAAACUnitPricingTrnSelectACTrnNStrategy.uFundCodeColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function IsuFundNameNull() As Boolean
            Return Me.IsNull(Me.tablepBoAAAACUnitPricingTrnSelectACTrnNStrategy.uFundNameColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub SetuFundNameNull()
            Me(Me.tablepBoAAAACUnitPricingTrnSelectACTrnNStrategy.uFundNameColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function IsqPoolIDNull() As Boolean
            Return Me.IsNull(Me.tablepBoAAAACUnitPricingTrnSelectACTrnNStrategy.qPoolIDColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub SetqPoolIDNull()
            Me(Me.tablepBoAAAACUnitPricingTrnSelectACTrnNStrategy.qPoolIDColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function IsValueDateNull() As Boolean
            Return Me.IsNull(Me.tablepBoAAAACUnitPricingTrnSelectACTrnNStrategy.ValueDateColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub SetValueDateNull()
            Me(Me.tablepBoAAAACUnitPricingTrnSelectACTrnNStrategy.ValueDateColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function IsCloseFlagNull() As Boolean
            Return Me.IsNull(Me.tablepBoAAAACUnitPricingTrnSelectACTrnNStrategy.CloseFlagColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub SetCloseFlagNull()
            Me(Me.tablepBoAAAACUnitPricingTrnSelectACTrnNStrategy.CloseFlagColumn) = Global.System.Convert.DBNull
        End Sub
    End Class
    
    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    Partial Public Class BoAAAACFundPoolAssignedRow
        Inherits Global.System.Data.DataRow
        
        Private tableBoAAAACFundPoolAssigned As BoAAAACFundPoolAssignedDataTable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tableBoAAAACFundPoolAssigned = CType(Me.Table,BoAAAACFundPoolAssignedDataTable)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property qPoolID() As String
            Get
                Return CType(Me(Me.tableBoAAAACFundPoolAssigned.qPoolIDColumn),String)
            End Get
            Set
                Me(Me.tableBoAAAACFundPoolAssigned.qPoolIDColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property PoolIDName() As String
            Get
                Return CType(Me(Me.tableBoAAAACFundPoolAssigned.PoolIDNameColumn),String)
            End Get
            Set
                Me(Me.tableBoAAAACFundPoolAssigned.PoolIDNameColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property Pools() As String
            Get
                Return CType(Me(Me.tableBoAAAACFundPoolAssigned.PoolsColumn),String)
            End Get
            Set
                Me(Me.tableBoAAAACFundPoolAssigned.PoolsColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property qFundCode() As String
            Get
                Return CType(Me(Me.tableBoAAAACFundPoolAssigned.qFundCodeColumn),String)
            End Get
            Set
                Me(Me.tableBoAAAACFundPoolAssigned.qFundCodeColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property Description() As String
            Get
                Return CType(Me(Me.tableBoAAAACFundPoolAssigned.DescriptionColumn),String)
            End Get
            Set
                Me(Me.tableBoAAAACFundPoolAssigned.DescriptionColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property AuditorFeeAmt() As Decimal
            Get
                Return CType(Me(Me.tableBoAAAACFundPoolAssigned.AuditorFeeAmtColumn),Decimal)
            End Get
            Set
                Me(Me.tableBoAAAACFundPoolAssigned.AuditorFeeAmtColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property OtherCharges1() As Decimal
            Get
                Return CType(Me(Me.tableBoAAAACFundPoolAssigned.OtherCharges1Column),Decimal)
            End Get
            Set
                Me(Me.tableBoAAAACFundPoolAssigned.OtherCharges1Column) = value
            End Set
        End Property
    End Class
    
End Class
End Namespace
