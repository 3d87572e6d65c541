' Provides typed row classes for three tables of the DsProGenFo DataSet: fund-level figures,
' per-stock figures, and a table whose columns all read as strings. Each constructor casts the
' row's owning table to its typed class once and keeps it in a field, and every property then
' reads or writes through that table's column objects on the base DataRow indexer. Getters convert
' the stored Object to the property type, and where a Try is present a DBNull becomes
' StrongTypingException. Where an Is...Null and Set...Null pair exists, callers test with the
' first before reading and clear a value with the second.
Option Strict Off
Option Explicit On

Imports System
Imports System.Data


Namespace RS_MatchingEngine
Partial Public Class DsProGenFo
    Inherits DataSet
    
    Partial Public Class ModelPortfolioFundListRow
        Inherits DataRow
        
        <DebuggerNonUserCodeAttribute(),  _
         CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Friend Sub New(ByVal rb As DataRowBuilder)
            ' MyBase.New attaches the row to the table carried by the builder, and only after it
            ' runs does Me.Table return that table for the cast on the next line.
            MyBase.New(rb)
            ' Caching the typed table spares every accessor a recast of Me.Table. The cast throws
            ' InvalidCastException if the builder belonged to a table of another class.
            Me.tableModelPortfolioFundList = CType(Me.Table,ModelPortfolioFundListDataTable)
        End Sub
        
        <DebuggerNonUserCodeAttribute(),  _
         CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property qFundCode() As String
            Get
                ' This getter has no Try, so a DBNull value leaves as the raw InvalidCastException
                ' from the String conversion, not as StrongTypingException. Check
                ' IsNull(tableModelPortfolioFundList.qFundCodeColumn) first if the value may be
                ' missing.
                Return CType(Me(Me.tableModelPortfolioFundList.qFundCodeColumn),String)
            End Get
            Set
                ' Writing through the DataRow indexer raises the table's ColumnChanging and
                ' ColumnChanged events. Outside BeginEdit it also moves an attached Unchanged row
                ' to Modified, so GetChanges or an adapter update picks the change up.
                Me(Me.tableModelPortfolioFundList.qFundCodeColumn) = value
            End Set
        End Property
        
        <DebuggerNonUserCodeAttribute(),  _
         CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property FundName() As String
            Get
                ' Like qFundCode, this getter reads without a Try, so a DBNull here is not turned
                ' into StrongTypingException.
                Return CType(Me(Me.tableModelPortfolioFundList.FundNameColumn),String)
            End Get
            Set
                Me(Me.tableModelPortfolioFundList.FundNameColumn) = value
            End Set
        End Property
        
        <DebuggerNonUserCodeAttribute(),  _
         CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property NAV() As Decimal
            Get
                Try 
                    ' NAV returns Decimal while InvestmentAmt and CashBalance return Double. CType
                    ' converts whatever the column holds at run time, and only a value that cannot
                    ' convert, such as DBNull, reaches the Catch.
                    Return CType(Me(Me.tableModelPortfolioFundList.NAVColumn),Decimal)
                Catch e As InvalidCastException
                    ' Only InvalidCastException is rewrapped, with the original kept as
                    ' InnerException. Other failures from the indexer, such as reading a deleted
                    ' row, pass through unchanged.
                    Throw New StrongTypingException("The value for column 'NAV' in table 'ModelPortfolioFundList' is DBNull.", e)
                End Try
            End Get
            Set
                ' For example, after NAV = 10.25D, IsNAVNull returns False and the getter returns
                ' 10.25. A Decimal cannot carry DBNull, so SetNAVNull is how the typed API empties
                ' the column again.
                Me(Me.tableModelPortfolioFundList.NAVColumn) = value
            End Set
        End Property
        
        <DebuggerNonUserCodeAttribute(),  _
         CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property InvestmentAmt() As Double
            Get
                Try 
                    ' For a stored 1500.0 the getter returns 1500.0. For DBNull it throws
                    ' StrongTypingException whose message names InvestmentAmt and this table, so
                    ' test IsInvestmentAmtNull first when the column may be empty.
                    Return CType(Me(Me.tableModelPortfolioFundList.InvestmentAmtColumn),Double)
                Catch e As InvalidCastException
                    Throw New StrongTypingException("The value for column 'InvestmentAmt' in table 'ModelPortfolioFundList' is DBNull.", e)
                End Try
            End Get
            Set
                ' A Double value replaces any earlier DBNull in the same write, and no separate
                ' flag has to be cleared.
                Me(Me.tableModelPortfolioFundList.InvestmentAmtColumn) = value
            End Set
        End Property
        
        <DebuggerNonUserCodeAttribute(),  _
         CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property CashBalance() As Double
            Get
                Try 
                    ' CashBalance follows the same read rule: DBNull raises StrongTypingException,
                    ' so IsCashBalanceNull should guard reads of rows loaded without a value.
                    Return CType(Me(Me.tableModelPortfolioFundList.CashBalanceColumn),Double)
                Catch e As InvalidCastException
                    Throw New StrongTypingException("The value for column 'CashBalance' in table 'ModelPortfolioFundList' is DBNull.", e)
                End Try
            End Get
            Set
                ' Within BeginEdit the new value stays proposed until EndEdit, and CancelEdit
                ' restores the old one.
                Me(Me.tableModelPortfolioFundList.CashBalanceColumn) = value
            End Set
        End Property
        
        <DebuggerNonUserCodeAttribute(),  _
         CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function IsNAVNull() As Boolean
            ' DataRow.IsNull is True when the column holds DBNull, which is exactly the case where
            ' the NAV getter throws. It reads without changing RowState.
            Return Me.IsNull(Me.tableModelPortfolioFundList.NAVColumn)
        End Function
        
        <DebuggerNonUserCodeAttribute(),  _
         CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub SetNAVNull()
            ' Convert.DBNull is the same object as DBNull.Value. The write uses the setter's
            ' indexer path, so it raises the same change events and fails with
            ' NoNullAllowedException if the column does not allow DBNull.
            Me(Me.tableModelPortfolioFundList.NAVColumn) = System.Convert.DBNull
        End Sub
        
        <DebuggerNonUserCodeAttribute(),  _
         CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function IsInvestmentAmtNull() As Boolean
            ' Pairs with the InvestmentAmt getter: a False result means that getter will not fail
            ' on DBNull.
            Return Me.IsNull(Me.tableModelPortfolioFundList.InvestmentAmtColumn)
        End Function
        
        <DebuggerNonUserCodeAttribute(),  _
         CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub SetInvestmentAmtNull()
            ' After this call IsInvestmentAmtNull returns True, and reading InvestmentAmt throws
            ' until a Double is assigned again.
            Me(Me.tableModelPortfolioFundList.InvestmentAmtColumn) = System.Convert.DBNull
        End Sub
        
        <DebuggerNonUserCodeAttribute(),  _
         CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function IsCashBalanceNull() As Boolean
            ' A CashBalance of 0.0 is a stored value, not a null, so this returns False for it.
            Return Me.IsNull(Me.tableModelPortfolioFundList.CashBalanceColumn)
        End Function
        
        <DebuggerNonUserCodeAttribute(),  _
         CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub SetCashBalanceNull()
            ' Like the other Set...Null methods, this counts as an edit, so an attached Unchanged
            ' row becomes Modified and GetChanges reports it.
            Me(Me.tableModelPortfolioFundList.CashBalanceColumn) = System.Convert.DBNull
        End Sub
    End Class
    
    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    Public Class ModelPortfolioFundDetailsRow
        Inherits DataRow
        
        ''' <summary>
        ''' Set once in the constructor and read by every accessor below. It refers to the same
        ''' table as Me.Table, held under its typed class so the column properties are reachable.
        ''' </summary>
        Private tableModelPortfolioFundDetails As ModelPortfolioFundDetailsDataTable
        
        <DebuggerNonUserCodeAttribute(),  _
         CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Friend Sub New(ByVal rb As DataRowBuilder)
            MyBase.New(rb)
            ' Same caching as in ModelPortfolioFundListRow: one cast here, none in the accessors,
            ' and an InvalidCastException if the row's table has another class.
            Me.tableModelPortfolioFundDetails = CType(Me.Table,ModelPortfolioFundDetailsDataTable)
        End Sub
        
        <DebuggerNonUserCodeAttribute(),  _
         CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property qStockCode() As String
            Get
                Try 
                    ' Unlike the string getters of ModelPortfolioFundListRow, this one has a Try,
                    ' so DBNull ends as StrongTypingException and IsqStockCodeNull can guard the
                    ' read.
                    Return CType(Me(Me.tableModelPortfolioFundDetails.qStockCodeColumn),String)
                Catch e As InvalidCastException
                    ' The & _ continuation only splits the literal across lines. The message is
                    ' one string naming qStockCode and ModelPortfolioFundDetails.
                    Throw New StrongTypingException("The value for column 'qStockCode' in table 'ModelPortfolioFundDetails' is DBN"& _ 
                            "ull.", e)
                End Try
            End Get
            Set
                Me(Me.tableModelPortfolioFundDetails.qStockCodeColumn) = value
            End Set
        End Property
        
        <DebuggerNonUserCodeAttribute(),  _
         CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property StockName() As String
            Get
                Try 
                    ' StockName follows the same rule as qStockCode: DBNull becomes
                    ' StrongTypingException, and IsStockNameNull guards the read.
                    Return CType(Me(Me.tableModelPortfolioFundDetails.StockNameColumn),String)
                Catch e As InvalidCastException
                    Throw New StrongTypingException("The value for column 'StockName' in table 'ModelPortfolioFundDetails' is DBNul"& _ 
                            "l.", e)
                End Try
            End Get
            Set
                Me(Me.tableModelPortfolioFundDetails.StockNameColumn) = value
            End Set
        End Property
        
        <DebuggerNonUserCodeAttribute(),  _
         CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property Holding() As Decimal
            Get
                Try 
                    ' Holding returns Decimal, the same type as NAV in this row, while Price,
                    ' ModelPct, MarketValueFC and NavPct return Double. The conversion happens at
                    ' run time in CType.
                    Return CType(Me(Me.tableModelPortfolioFundDetails.HoldingColumn),Decimal)
                Catch e As InvalidCastException
                    Throw New StrongTypingException("The value for column 'Holding' in table 'ModelPortfolioFundDetails' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableModelPortfolioFundDetails.HoldingColumn) = value
            End Set
        End Property
        
        <DebuggerNonUserCodeAttribute(),  _
         CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property Price() As Double
            Get
                Try 
                    ' For a stored 12.5, Price returns 12.5. This accessor applies no rounding or
                    ' unit change and only converts the stored Object to Double.
                    Return CType(Me(Me.tableModelPortfolioFundDetails.PriceColumn),Double)
                Catch e As InvalidCastException
                    Throw New StrongTypingException("The value for column 'Price' in table 'ModelPortfolioFundDetails' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableModelPortfolioFundDetails.PriceColumn) = value
            End Set
        End Property
        
        <DebuggerNonUserCodeAttribute(),  _
         CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property ModelPct() As Double
            Get
                Try 
                    ' ModelPct is returned exactly as stored. This row does not check its range or
                    ' derive it from other columns.
                    Return CType(Me(Me.tableModelPortfolioFundDetails.ModelPctColumn),Double)
                Catch e As InvalidCastException
                    Throw New StrongTypingException("The value for column 'ModelPct' in table 'ModelPortfolioFundDetails' is DBNull"& _ 
                            ".", e)
                End Try
            End Get
            Set
                Me(Me.tableModelPortfolioFundDetails.ModelPctColumn) = value
            End Set
        End Property
        
        <DebuggerNonUserCodeAttribute(),  _
         CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property NAV() As Decimal
            Get
                Try 
                    ' This NAV reads the NAVColumn of ModelPortfolioFundDetails, which is a
                    ' separate column from the NAV of ModelPortfolioFundListRow.
                    Return CType(Me(Me.tableModelPortfolioFundDetails.NAVColumn),Decimal)
                Catch e As InvalidCastException
                    Throw New StrongTypingException("The value for column 'NAV' in table 'ModelPortfolioFundDetails' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableModelPortfolioFundDetails.NAVColumn) = value
            End Set
        End Property
        
        <DebuggerNonUserCodeAttribute(),  _
         CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property MarketValueFC() As Double
            Get
                Try 
                    ' MarketValueFC and NavPct are read as stored, and neither is computed here
                    ' from Holding, Price or NAV. Keeping them consistent is up to whoever writes
                    ' the row.
                    Return CType(Me(Me.tableModelPortfolioFundDetails.MarketValueFCColumn),Double)
                Catch e As InvalidCastException
                    Throw New StrongTypingException("The value for column 'MarketValueFC' in table 'ModelPortfolioFundDetails' is DB"& _ 
                            "Null.", e)
                End Try
            End Get
            Set
                Me(Me.tableModelPortfolioFundDetails.MarketValueFCColumn) = value
            End Set
        End Property
        
        <DebuggerNonUserCodeAttribute(),  _
         CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property NavPct() As Double
            Get
                Try 
                    ' For a stored 4.75, NavPct returns 4.75 with no scaling applied.
                    Return CType(Me(Me.tableModelPortfolioFundDetails.NavPctColumn),Double)
                Catch e As InvalidCastException
                    Throw New StrongTypingException("The value for column 'NavPct' in table 'ModelPortfolioFundDetails' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableModelPortfolioFundDetails.NavPctColumn) = value
            End Set
        End Property
        
        <DebuggerNonUserCodeAttribute(),  _
         CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function IsqStockCodeNull() As Boolean
            ' Each Is...Null below tests only the column its getter reads, so the pairs work
            ' independently and a row may hold some columns set and others DBNull.
            Return Me.IsNull(Me.tableModelPortfolioFundDetails.qStockCodeColumn)
        End Function
        
        <DebuggerNonUserCodeAttribute(),  _
         CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub SetqStockCodeNull()
            ' Clearing qStockCode leaves the other columns untouched. After it, qStockCode throws
            ' StrongTypingException until a string is assigned.
            Me(Me.tableModelPortfolioFundDetails.qStockCodeColumn) = System.Convert.DBNull
        End Sub
        
        <DebuggerNonUserCodeAttribute(),  _
         CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function IsStockNameNull() As Boolean
            Return Me.IsNull(Me.tableModelPortfolioFundDetails.StockNameColumn)
        End Function
        
        <DebuggerNonUserCodeAttribute(),  _
         CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub SetStockNameNull()
            Me(Me.tableModelPortfolioFundDetails.StockNameColumn) = System.Convert.DBNull
        End Sub
        
        <DebuggerNonUserCodeAttribute(),  _
         CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function IsHoldingNull() As Boolean
            Return Me.IsNull(Me.tableModelPortfolioFundDetails.HoldingColumn)
        End Function
        
        <DebuggerNonUserCodeAttribute(),  _
         CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub SetHoldingNull()
            ' The Decimal setter cannot carry DBNull, so this method is how the typed API empties
            ' Holding.
            Me(Me.tableModelPortfolioFundDetails.HoldingColumn) = System.Convert.DBNull
        End Sub
        
        <DebuggerNonUserCodeAttribute(),  _
         CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function IsPriceNull() As Boolean
            ' IsPriceNull tests for DBNull only. A Price of 0.0 is a value, so this returns False
            ' for it.
            Return Me.IsNull(Me.tableModelPortfolioFundDetails.PriceColumn)
        End Function
        
        <DebuggerNonUserCodeAttribute(),  _
         CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub SetPriceNull()
            ' Clearing Price does not clear MarketValueFC or any other column, because each
            ' Set...Null writes only its own column.
            Me(Me.tableModelPortfolioFundDetails.PriceColumn) = System.Convert.DBNull
        End Sub
        
        <DebuggerNonUserCodeAttribute(),  _
         CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function IsModelPctNull() As Boolean
            Return Me.IsNull(Me.tableModelPortfolioFundDetails.ModelPctColumn)
        End Function
        
        <DebuggerNonUserCodeAttribute(),  _
         CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub SetModelPctNull()
            Me(Me.tableModelPortfolioFundDetails.ModelPctColumn) = System.Convert.DBNull
        End Sub
        
        <DebuggerNonUserCodeAttribute(),  _
         CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function IsNAVNull() As Boolean
            Return Me.IsNull(Me.tableModelPortfolioFundDetails.NAVColumn)
        End Function
        
        <DebuggerNonUserCodeAttribute(),  _
         CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub SetNAVNull()
            ' This clears only the NAV of this details row. The NAV of the fund-list table is a
            ' different column.
            Me(Me.tableModelPortfolioFundDetails.NAVColumn) = System.Convert.DBNull
        End Sub
        
        <DebuggerNonUserCodeAttribute(),  _
         CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function IsMarketValueFCNull() As Boolean
            Return Me.IsNull(Me.tableModelPortfolioFundDetails.MarketValueFCColumn)
        End Function
        
        <DebuggerNonUserCodeAttribute(),  _
         CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub SetMarketValueFCNull()
            ' After this call IsMarketValueFCNull returns True, and the MarketValueFC getter
            ' throws until a Double is written.
            Me(Me.tableModelPortfolioFundDetails.MarketValueFCColumn) = System.Convert.DBNull
        End Sub
        
        <DebuggerNonUserCodeAttribute(),  _
         CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function IsNavPctNull() As Boolean
            Return Me.IsNull(Me.tableModelPortfolioFundDetails.NavPctColumn)
        End Function
        
        <DebuggerNonUserCodeAttribute(),  _
         CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub SetNavPctNull()
            ' Like the other Set...Null methods, this goes through the DataRow indexer, so it
            ' fails with NoNullAllowedException if the column does not allow DBNull.
            Me(Me.tableModelPortfolioFundDetails.NavPctColumn) = System.Convert.DBNull
        End Sub
    End Class
    
    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    Partial Public Class SELDALIX_MstClntPrd2Row
        Inherits DataRow
        
        ''' <summary>
        ''' Holds the owning table under its typed class, assigned in the constructor. Every
        ''' accessor below reads its column objects from it.
        ''' </summary>
        Private tableSELDALIX_MstClntPrd2 As SELDALIX_MstClntPrd2DataTable
        
        <DebuggerNonUserCodeAttribute(),  _
         CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Friend Sub New(ByVal rb As DataRowBuilder)
            ' The base constructor binds the row to the builder's table before Me.Table is read
            ' below.
            MyBase.New(rb)
            ' The typed table is cached once for all accessors. The cast fails if the row's table
            ' is not an SELDALIX_MstClntPrd2DataTable.
            Me.tableSELDALIX_MstClntPrd2 = CType(Me.Table,SELDALIX_MstClntPrd2DataTable)
        End Sub
        
        <DebuggerNonUserCodeAttribute(),  _
         CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property code() As String
            Get
                ' code has no Try, unlike every other getter in this class, so a DBNull here gives
                ' the raw InvalidCastException from the String conversion rather than
                ' StrongTypingException.
                Return CType(Me(Me.tableSELDALIX_MstClntPrd2.codeColumn),String)
            End Get
            Set
                ' The setter accepts any String, including an empty one. The DataColumn's own
                ' rules, such as MaxLength, are checked by the indexer.
                Me(Me.tableSELDALIX_MstClntPrd2.codeColumn) = value
            End Set
        End Property
        
        <DebuggerNonUserCodeAttribute(),  _
         CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property acct_no() As String
            Get
                Try 
                    ' This class declares no Is...Null or Set...Null methods for any column. Test
                    ' a column with IsNull(tableSELDALIX_MstClntPrd2.acct_noColumn) or the matching
                    ' column before reading it. Otherwise a DBNull value ends in
                    ' StrongTypingException, and the same applies to every getter below.
                    Return CType(Me(Me.tableSELDALIX_MstClntPrd2.acct_noColumn),String)
                Catch e As InvalidCastException
                    Throw New StrongTypingException("The value for column 'acct_no' in table 'SELDALIX_MstClntPrd2' is DBNull.", e)
                End Try
            End Get
            Set
                ' Every property in this class is String, so no typed setter can store DBNull.
                ' Clearing a column means writing System.Convert.DBNull through the indexer.
                Me(Me.tableSELDALIX_MstClntPrd2.acct_noColumn) = value
            End Set
        End Property
        
        <DebuggerNonUserCodeAttribute(),  _
         CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property prod_code() As String
            Get
                Try 
                    ' CType from Object to String turns a stored primitive value into its string
                    ' form, and only DBNull ends in the Catch.
                    Return CType(Me(Me.tableSELDALIX_MstClntPrd2.prod_codeColumn),String)
                Catch e As InvalidCastException
                    Throw New StrongTypingException("The value for column 'prod_code' in table 'SELDALIX_MstClntPrd2' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableSELDALIX_MstClntPrd2.prod_codeColumn) = value
            End Set
        End Property
        
        <DebuggerNonUserCodeAttribute(),  _
         CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property client_code() As String
            Get
                Try 
                    Return CType(Me(Me.tableSELDALIX_MstClntPrd2.client_codeColumn),String)
                Catch e As InvalidCastException
                    Throw New StrongTypingException("The value for column 'client_code' in table 'SELDALIX_MstClntPrd2' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableSELDALIX_MstClntPrd2.client_codeColumn) = value
            End Set
        End Property
        
        <DebuggerNonUserCodeAttribute(),  _
         CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property branch() As String
            Get
                Try 
                    Return CType(Me(Me.tableSELDALIX_MstClntPrd2.branchColumn),String)
                Catch e As InvalidCastException
                    Throw New StrongTypingException("The value for column 'branch' in table 'SELDALIX_MstClntPrd2' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableSELDALIX_MstClntPrd2.branchColumn) = value
            End Set
        End Property
        
        <DebuggerNonUserCodeAttribute(),  _
         CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property BFECode() As String
            Get
                Try 
                    Return CType(Me(Me.tableSELDALIX_MstClntPrd2.BFECodeColumn),String)
                Catch e As InvalidCastException
                    Throw New StrongTypingException("The value for column 'BFECode' in table 'SELDALIX_MstClntPrd2' is DBNull.", e)
                End Try
            End Get
            Set
                ' BFECode and BFESubCode are separate columns, read and written independently.
                ' This row does not combine or validate them together.
                Me(Me.tableSELDALIX_MstClntPrd2.BFECodeColumn) = value
            End Set
        End Property
        
        <DebuggerNonUserCodeAttribute(),  _
         CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property BFESubCode() As String
            Get
                Try 
                    Return CType(Me(Me.tableSELDALIX_MstClntPrd2.BFESubCodeColumn),String)
                Catch e As InvalidCastException
                    Throw New StrongTypingException("The value for column 'BFESubCode' in table 'SELDALIX_MstClntPrd2' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableSELDALIX_MstClntPrd2.BFESubCodeColumn) = value
            End Set
        End Property
        
        <DebuggerNonUserCodeAttribute(),  _
         CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property date_open() As String
            Get
                Try 
                    ' date_open comes back as String, converted by CType if the column holds
                    ' another type, so a caller needing a date must parse the result itself.
                    Return CType(Me(Me.tableSELDALIX_MstClntPrd2.date_openColumn),String)
                Catch e As InvalidCastException
                    Throw New StrongTypingException("The value for column 'date_open' in table 'SELDALIX_MstClntPrd2' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableSELDALIX_MstClntPrd2.date_openColumn) = value
            End Set
        End Property
        
        <DebuggerNonUserCodeAttribute(),  _
         CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property wrap_code() As String
            Get
                Try 
                    Return CType(Me(Me.tableSELDALIX_MstClntPrd2.wrap_codeColumn),String)
                Catch e As InvalidCastException
                    Throw New StrongTypingException("The value for column 'wrap_code' in table 'SELDALIX_MstClntPrd2' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableSELDALIX_MstClntPrd2.wrap_codeColumn) = value
            End Set
        End Property
        
        <DebuggerNonUserCodeAttribute(),  _
         CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property e_bank() As String
            Get
                Try 
                    Return CType(Me(Me.tableSELDALIX_MstClntPrd2.e_bankColumn),String)
                Catch e As InvalidCastException
                    Throw New StrongTypingException("The value for column 'e_bank' in table 'SELDALIX_MstClntPrd2' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableSELDALIX_MstClntPrd2.e_bankColumn) = value
            End Set
        End Property
        
        <DebuggerNonUserCodeAttribute(),  _
         CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property e_bank_acc() As String
            Get
                Try 
                    ' e_bank_acc is a column of its own beside e_bank. Writing one leaves the
                    ' other as it was.
                    Return CType(Me(Me.tableSELDALIX_MstClntPrd2.e_bank_accColumn),String)
                Catch e As InvalidCastException
                    Throw New StrongTypingException("The value for column 'e_bank_acc' in table 'SELDALIX_MstClntPrd2' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableSELDALIX_MstClntPrd2.e_bank_accColumn) = value
            End Set
        End Property
        
        <DebuggerNonUserCodeAttribute(),  _
         CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property OP_ip() As String
            Get
                Try 
                    Return CType(Me(Me.tableSELDALIX_MstClntPrd2.OP_ipColumn),String)
                Catch e As InvalidCastException
                    Throw New StrongTypingException("The value for column 'OP_ip' in table 'SELDALIX_MstClntPrd2' is DBNull.", e)
                End Try
            End Get
            Set
                ' OP_ip is stored and returned as plain text, and nothing in this row checks its
                ' format.
                Me(Me.tableSELDALIX_MstClntPrd2.OP_ipColumn) = value
            End Set
        End Property
        
        <DebuggerNonUserCodeAttribute(),  _
         CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property client_name() As String
            Get
                Try 
                    Return CType(Me(Me.tableSELDALIX_MstClntPrd2.client_nameColumn),String)
                Catch e As InvalidCastException
                    Throw New StrongTypingException("The value for column 'client_name' in table 'SELDALIX_MstClntPrd2' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableSELDALIX_MstClntPrd2.client_nameColumn) = value
            End Set
        End Property
        
        <DebuggerNonUserCodeAttribute(),  _
         CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property currency() As String
            Get
                Try 
                    Return CType(Me(Me.tableSELDALIX_MstClntPrd2.currencyColumn),String)
                Catch e As InvalidCastException
                    Throw New StrongTypingException("The value for column 'currency' in table 'SELDALIX_MstClntPrd2' is DBNull.", e)
                End Try
            End Get
            Set
                ' currency is a free String here. This setter enforces no list of allowed values,
                ' only the DataColumn's own rules.
                Me(Me.tableSELDALIX_MstClntPrd2.currencyColumn) = value
            End Set
        End Property
        
    End Class
    
End Class
End Namespace
