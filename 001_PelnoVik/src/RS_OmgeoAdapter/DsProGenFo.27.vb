' Defines strongly typed DataRow classes nested in the DsProGenFo DataSet, one per table: a model
' portfolio fund list, its per-stock details, and a SELDALIX_MstClntPrd2 record made up entirely
' of text fields. Each row class is built only by its table's row builder. The constructor keeps a
' typed reference to the owning table, and every accessor then reaches its cell through that
' table's column objects. Getters convert the boxed cell value to the declared .NET type. Nullable
' columns come with Is…Null and Set…Null pairs, so callers can test for DBNull before reading and
' can clear a cell back to DBNull.
Option Strict Off
Option Explicit On

Namespace RS_OmgeoAdapter
Partial Public Class DsProGenFo
    Inherits Global.System.Data.DataSet
    
    Partial Public Class ModelPortfolioFundListRow
        Inherits Global.System.Data.DataRow
        
        ''' <summary>
        ''' Every row class shares this pattern: the base DataRow constructor binds the row to the
        ''' table the builder belongs to, and only after that can Me.Table be read and cast.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            ' Caching the typed table lets each accessor below fetch its DataColumn directly, with
            ' no recast per call. This assignment must follow MyBase.New, because Me.Table is not
            ' available before the base constructor runs.
            Me.tableModelPortfolioFundList = CType(Me.Table,ModelPortfolioFundListDataTable)
        End Sub
        
        ''' <summary>
        ''' The getter has no Try block. If the cell holds DBNull, the String conversion surfaces as
        ''' a plain InvalidCastException rather than a StrongTypingException, and there is no
        ''' IsqFundCodeNull to test first.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property qFundCode() As String
            Get
                Return CType(Me(Me.tableModelPortfolioFundList.qFundCodeColumn),String)
            End Get
            Set
                ' Writing through the DataRow indexer raises the table's ColumnChanging and
                ' ColumnChanged events. On an attached, unchanged row it also moves RowState to
                ' Modified, so the change takes part in later AcceptChanges or update logic.
                Me(Me.tableModelPortfolioFundList.qFundCodeColumn) = value
            End Set
        End Property
        
        ''' <summary>
        ''' Like qFundCode, this has no null guard and no Is/Set null helpers. A DBNull cell makes
        ''' the getter throw InvalidCastException directly.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property FundName() As String
            Get
                Return CType(Me(Me.tableModelPortfolioFundList.FundNameColumn),String)
            End Get
            Set
                Me(Me.tableModelPortfolioFundList.FundNameColumn) = value
            End Set
        End Property
        
        ''' <summary>
        ''' NAV is a Decimal on this row but is stored as a separate column from the details row's
        ''' NAV. Nothing in these classes links or copies the two values.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property NAV() As Decimal
            Get
                ' The Try exists only to translate the failed unboxing of DBNull into a
                ' StrongTypingException with a message that names the column and table.
                Try 
                    Return CType(Me(Me.tableModelPortfolioFundList.NAVColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    ' This catch wraps any InvalidCastException, whatever its cause, and keeps the
                    ' original as the inner exception. Callers that want to avoid the throw should
                    ' check IsNAVNull first.
                    Throw New Global.System.Data.StrongTypingException("The value for column 'NAV' in table 'ModelPortfolioFundList' is DBNull.", e)
                End Try
            End Get
            Set
                ' Assigning a Decimal stores a boxed value. To blank the cell, call SetNAVNull
                ' rather than assigning here, because the property's type cannot carry DBNull.
                Me(Me.tableModelPortfolioFundList.NAVColumn) = value
            End Set
        End Property
        
        ''' <summary>
        ''' InvestmentAmt is read as Double, unlike NAV, which is Decimal. Mixing the two in
        ''' arithmetic needs an explicit conversion on the caller's side.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property InvestmentAmt() As Double
            Get
                Try 
                    Return CType(Me(Me.tableModelPortfolioFundList.InvestmentAmtColumn),Double)
                Catch e As Global.System.InvalidCastException
                    ' The message text is split across two literals only for line length. At
                    ' runtime it is a single string ending in "is DBNull.".
                    Throw New Global.System.Data.StrongTypingException("The value for column 'InvestmentAmt' in table 'ModelPortfolioFundList' is DBN"& _ 
                            "ull.", e)
                End Try
            End Get
            Set
                Me(Me.tableModelPortfolioFundList.InvestmentAmtColumn) = value
            End Set
        End Property
        
        ''' <summary>
        ''' Same guarded read pattern as InvestmentAmt. For example, after SetCashBalanceNull,
        ''' IsCashBalanceNull returns True and reading CashBalance throws StrongTypingException,
        ''' while after CashBalance = 250.0 it returns 250.0.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property CashBalance() As Double
            Get
                Try 
                    Return CType(Me(Me.tableModelPortfolioFundList.CashBalanceColumn),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'CashBalance' in table 'ModelPortfolioFundList' is DBNu"& _ 
                            "ll.", e)
                End Try
            End Get
            Set
                Me(Me.tableModelPortfolioFundList.CashBalanceColumn) = value
            End Set
        End Property
        
        ''' <summary>
        ''' DataRow.IsNull returns True only when the cell holds DBNull. A stored 0D counts as not
        ''' null, so zero and missing stay distinguishable.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function IsNAVNull() As Boolean
            Return Me.IsNull(Me.tableModelPortfolioFundList.NAVColumn)
        End Function
        
        ''' <summary>
        ''' Writing DBNull succeeds only if the column's AllowDBNull is True. Otherwise the DataRow
        ''' indexer throws, and the row keeps its old value.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub SetNAVNull()
            ' Convert.DBNull is the same singleton as DBNull.Value, so IsNAVNull reports True
            ' right after this call.
            Me(Me.tableModelPortfolioFundList.NAVColumn) = Global.System.Convert.DBNull
        End Sub
        
        ''' <summary>
        ''' Lets callers branch before reading InvestmentAmt, which is the only way to read it
        ''' without catching StrongTypingException for a missing value.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function IsInvestmentAmtNull() As Boolean
            Return Me.IsNull(Me.tableModelPortfolioFundList.InvestmentAmtColumn)
        End Function
        
        ''' <summary>
        ''' Like every Set…Null method here, this goes through the indexer, so column-change events
        ''' fire and RowState updates just as they do for an ordinary assignment.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub SetInvestmentAmtNull()
            Me(Me.tableModelPortfolioFundList.InvestmentAmtColumn) = Global.System.Convert.DBNull
        End Sub
        
        ''' <summary>
        ''' This check reads the current row version, so it reflects any uncommitted
        ''' SetCashBalanceNull or CashBalance assignment.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function IsCashBalanceNull() As Boolean
            Return Me.IsNull(Me.tableModelPortfolioFundList.CashBalanceColumn)
        End Function
        
        ''' <summary>
        ''' Clears CashBalance. A later read of the CashBalance property throws until a numeric
        ''' value is written back.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub SetCashBalanceNull()
            Me(Me.tableModelPortfolioFundList.CashBalanceColumn) = Global.System.Convert.DBNull
        End Sub
    End Class
    
    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    Public Class ModelPortfolioFundDetailsRow
        Inherits Global.System.Data.DataRow
        
        ''' <summary>
        ''' Set once in the constructor and never reassigned. Every accessor on this row depends on
        ''' it pointing at the table that created the row.
        ''' </summary>
        Private tableModelPortfolioFundDetails As ModelPortfolioFundDetailsDataTable
        
        ''' <summary>
        ''' Rows are created by the table's row builder, never by callers. The Friend scope keeps
        ''' construction inside this assembly.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            ' Every property on this class, text columns included, guards its read against DBNull.
            ' That differs from the fund list row, whose code columns read unguarded.
            Me.tableModelPortfolioFundDetails = CType(Me.Table,ModelPortfolioFundDetailsDataTable)
        End Sub
        
        ''' <summary>
        ''' Unlike qFundCode on the list row, this stock code column can hold DBNull, and that is
        ''' reported through StrongTypingException and IsqStockCodeNull.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property qStockCode() As String
            Get
                Try 
                    Return CType(Me(Me.tableModelPortfolioFundDetails.qStockCodeColumn),String)
                Catch e As Global.System.InvalidCastException
                    ' The inner InvalidCastException comes from the String conversion of DBNull
                    ' under Visual Basic conversion rules, and it is kept so the original failure
                    ' stays visible.
                    Throw New Global.System.Data.StrongTypingException("The value for column 'qStockCode' in table 'ModelPortfolioFundDetails' is DBN"& _ 
                            "ull.", e)
                End Try
            End Get
            Set
                Me(Me.tableModelPortfolioFundDetails.qStockCodeColumn) = value
            End Set
        End Property
        
        ''' <summary>
        ''' Guarded text read. A null cell throws StrongTypingException, while an empty string reads
        ''' back as an empty string, because only DBNull counts as null.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property StockName() As String
            Get
                Try 
                    Return CType(Me(Me.tableModelPortfolioFundDetails.StockNameColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'StockName' in table 'ModelPortfolioFundDetails' is DBN"& _ 
                            "ull.", e)
                End Try
            End Get
            Set
                Me(Me.tableModelPortfolioFundDetails.StockNameColumn) = value
            End Set
        End Property
        
        ''' <summary>
        ''' Holding uses Decimal, while Price is Double. Any product of the two computed by callers
        ''' needs an explicit conversion.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property Holding() As Decimal
            Get
                Try 
                    ' CType to Decimal unboxes whatever the DataColumn stored. The conversion is
                    ' done by Visual Basic's conversion routines under the Option Strict Off
                    ' setting declared at the top.
                    Return CType(Me(Me.tableModelPortfolioFundDetails.HoldingColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Holding' in table 'ModelPortfolioFundDetails' is DBNull"& _ 
                            ".", e)
                End Try
            End Get
            Set
                Me(Me.tableModelPortfolioFundDetails.HoldingColumn) = value
            End Set
        End Property
        
        ''' <summary>
        ''' Price is Double, so values such as 0.1 are held in binary floating point and are not
        ''' exact, unlike the Decimal-typed Holding and NAV.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property Price() As Double
            Get
                Try 
                    Return CType(Me(Me.tableModelPortfolioFundDetails.PriceColumn),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Price' in table 'ModelPortfolioFundDetails' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableModelPortfolioFundDetails.PriceColumn) = value
            End Set
        End Property
        
        ''' <summary>
        ''' ModelPct and NavPct are separate Double columns. Nothing in this class derives either
        ''' from the other or from MarketValueFC and NAV; any such relation is up to the code that
        ''' fills the row.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property ModelPct() As Double
            Get
                Try 
                    Return CType(Me(Me.tableModelPortfolioFundDetails.ModelPctColumn),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'ModelPct' in table 'ModelPortfolioFundDetails' is DBNul"& _ 
                            "l.", e)
                End Try
            End Get
            Set
                Me(Me.tableModelPortfolioFundDetails.ModelPctColumn) = value
            End Set
        End Property
        
        ''' <summary>
        ''' This NAV reads the details table's own NAVColumn, so it can differ from, or be null
        ''' independently of, the NAV on a ModelPortfolioFundListRow.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property NAV() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableModelPortfolioFundDetails.NAVColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'NAV' in table 'ModelPortfolioFundDetails' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableModelPortfolioFundDetails.NAVColumn) = value
            End Set
        End Property
        
        ''' <summary>
        ''' Guarded Double read. For example, a cell holding 1500.75 returns 1500.75, while a DBNull
        ''' cell throws StrongTypingException that names MarketValueFC.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property MarketValueFC() As Double
            Get
                Try 
                    Return CType(Me(Me.tableModelPortfolioFundDetails.MarketValueFCColumn),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'MarketValueFC' in table 'ModelPortfolioFundDetails' is "& _ 
                            "DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableModelPortfolioFundDetails.MarketValueFCColumn) = value
            End Set
        End Property
        
        ''' <summary>
        ''' Follows the same Try/Catch shape as the other numeric columns. Only an
        ''' InvalidCastException is translated, and any other exception from the indexer passes
        ''' through unchanged.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property NavPct() As Double
            Get
                Try 
                    Return CType(Me(Me.tableModelPortfolioFundDetails.NavPctColumn),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'NavPct' in table 'ModelPortfolioFundDetails' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableModelPortfolioFundDetails.NavPctColumn) = value
            End Set
        End Property
        
        ''' <summary>
        ''' There is one Is…Null and Set…Null pair per column of this row, eight pairs in all, each
        ''' keyed to the matching column of the cached table.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function IsqStockCodeNull() As Boolean
            Return Me.IsNull(Me.tableModelPortfolioFundDetails.qStockCodeColumn)
        End Function
        
        ''' <summary>
        ''' Succeeds only if the details table allows DBNull in this column. Otherwise the indexer
        ''' throws and the stock code keeps its old value.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub SetqStockCodeNull()
            Me(Me.tableModelPortfolioFundDetails.qStockCodeColumn) = Global.System.Convert.DBNull
        End Sub
        
        ''' <summary>
        ''' Checks for DBNull only. A StockName holding an empty string returns False here.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function IsStockNameNull() As Boolean
            Return Me.IsNull(Me.tableModelPortfolioFundDetails.StockNameColumn)
        End Function
        
        ''' <summary>
        ''' After this call, reading StockName throws StrongTypingException until a string is
        ''' assigned again.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub SetStockNameNull()
            Me(Me.tableModelPortfolioFundDetails.StockNameColumn) = Global.System.Convert.DBNull
        End Sub
        
        ''' <summary>
        ''' Test this before reading Holding when the cell may be empty, so the getter's exception
        ''' path is avoided.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function IsHoldingNull() As Boolean
            Return Me.IsNull(Me.tableModelPortfolioFundDetails.HoldingColumn)
        End Function
        
        ''' <summary>
        ''' Writes DBNull through the indexer, which raises the same column-change events as a
        ''' normal Holding assignment.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub SetHoldingNull()
            Me(Me.tableModelPortfolioFundDetails.HoldingColumn) = Global.System.Convert.DBNull
        End Sub
        
        ''' <summary>
        ''' Returns True only for DBNull. A Price of 0.0 is a real value and returns False.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function IsPriceNull() As Boolean
            Return Me.IsNull(Me.tableModelPortfolioFundDetails.PriceColumn)
        End Function
        
        ''' <summary>
        ''' Clears Price. Because Price is a Double property, assigning through the property cannot
        ''' express null, so this method is the only typed way to blank the cell.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub SetPriceNull()
            Me(Me.tableModelPortfolioFundDetails.PriceColumn) = Global.System.Convert.DBNull
        End Sub
        
        ''' <summary>
        ''' Lets callers skip rows whose ModelPct has not been filled without catching exceptions.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function IsModelPctNull() As Boolean
            Return Me.IsNull(Me.tableModelPortfolioFundDetails.ModelPctColumn)
        End Function
        
        ''' <summary>
        ''' Marks ModelPct as missing. IsModelPctNull then reports True until a new Double is
        ''' assigned.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub SetModelPctNull()
            Me(Me.tableModelPortfolioFundDetails.ModelPctColumn) = Global.System.Convert.DBNull
        End Sub
        
        ''' <summary>
        ''' Tests the details table's NAV column only. It says nothing about the list row's NAV.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function IsNAVNull() As Boolean
            Return Me.IsNull(Me.tableModelPortfolioFundDetails.NAVColumn)
        End Function
        
        ''' <summary>
        ''' Clears only this details row's NAV cell. Other rows and the list table are untouched.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub SetNAVNull()
            Me(Me.tableModelPortfolioFundDetails.NAVColumn) = Global.System.Convert.DBNull
        End Sub
        
        ''' <summary>
        ''' Checks for DBNull in MarketValueFC. A value of 0.0 counts as present.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function IsMarketValueFCNull() As Boolean
            Return Me.IsNull(Me.tableModelPortfolioFundDetails.MarketValueFCColumn)
        End Function
        
        ''' <summary>
        ''' Writes DBNull into MarketValueFC, and the change takes part in RowState tracking like
        ''' any other edit.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub SetMarketValueFCNull()
            Me(Me.tableModelPortfolioFundDetails.MarketValueFCColumn) = Global.System.Convert.DBNull
        End Sub
        
        ''' <summary>
        ''' Test this before reading NavPct, whose getter otherwise throws StrongTypingException on
        ''' a missing value.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function IsNavPctNull() As Boolean
            Return Me.IsNull(Me.tableModelPortfolioFundDetails.NavPctColumn)
        End Function
        
        ''' <summary>
        ''' Clears NavPct. This is the last null helper of the details row, and it follows the same
        ''' indexer path as every other setter.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub SetNavPctNull()
            Me(Me.tableModelPortfolioFundDetails.NavPctColumn) = Global.System.Convert.DBNull
        End Sub
    End Class
    
    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    Partial Public Class SELDALIX_MstClntPrd2Row
        Inherits Global.System.Data.DataRow
        
        ''' <summary>
        ''' Typed table this row belongs to, cached by the constructor so that all fourteen text
        ''' accessors can resolve their columns without casting.
        ''' </summary>
        Private tableSELDALIX_MstClntPrd2 As SELDALIX_MstClntPrd2DataTable
        
        ''' <summary>
        ''' Friend, so rows come only from the table's row builder; the cast below throws if that
        ''' builder's table is not an SELDALIX_MstClntPrd2DataTable.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            ' Runs after MyBase.New so that Me.Table already refers to the builder's table when it
            ' is cast.
            Me.tableSELDALIX_MstClntPrd2 = CType(Me.Table,SELDALIX_MstClntPrd2DataTable)
        End Sub
        
        ''' <summary>
        ''' code is read without a Try block, so a DBNull cell throws InvalidCastException directly.
        ''' Every other column on this row is guarded and wrapped in StrongTypingException.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property code() As String
            Get
                ' The value comes back as stored. No trimming or formatting is applied, so any
                ' padding from the data source stays in the string.
                Return CType(Me(Me.tableSELDALIX_MstClntPrd2.codeColumn),String)
            End Get
            Set
                Me(Me.tableSELDALIX_MstClntPrd2.codeColumn) = value
            End Set
        End Property
        
        ''' <summary>
        ''' Every column from here down is a guarded String read with the same shape: a DBNull cell
        ''' produces StrongTypingException naming the column and SELDALIX_MstClntPrd2.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property acct_no() As String
            Get
                Try 
                    Return CType(Me(Me.tableSELDALIX_MstClntPrd2.acct_noColumn),String)
                Catch e As Global.System.InvalidCastException
                    ' This row class defines no Is…Null or Set…Null helpers. To detect a missing
                    ' value, callers must call DataRow.IsNull with the column, or catch
                    ' StrongTypingException.
                    Throw New Global.System.Data.StrongTypingException("The value for column 'acct_no' in table 'SELDALIX_MstClntPrd2' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableSELDALIX_MstClntPrd2.acct_noColumn) = value
            End Set
        End Property
        
        ''' <summary>
        ''' Text column, with nothing enforcing its length or format on assignment beyond what the
        ''' DataColumn itself may define.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property prod_code() As String
            Get
                Try 
                    Return CType(Me(Me.tableSELDALIX_MstClntPrd2.prod_codeColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'prod_code' in table 'SELDALIX_MstClntPrd2' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableSELDALIX_MstClntPrd2.prod_codeColumn) = value
            End Set
        End Property
        
        ''' <summary>
        ''' Guarded text read. An empty string and DBNull behave differently: the empty string
        ''' returns normally, while DBNull throws.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property client_code() As String
            Get
                Try 
                    Return CType(Me(Me.tableSELDALIX_MstClntPrd2.client_codeColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'client_code' in table 'SELDALIX_MstClntPrd2' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableSELDALIX_MstClntPrd2.client_codeColumn) = value
            End Set
        End Property
        
        ''' <summary>
        ''' Same accessor shape as the surrounding columns. The setter passes the string straight to
        ''' the indexer, with no validation here.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property branch() As String
            Get
                Try 
                    Return CType(Me(Me.tableSELDALIX_MstClntPrd2.branchColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'branch' in table 'SELDALIX_MstClntPrd2' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableSELDALIX_MstClntPrd2.branchColumn) = value
            End Set
        End Property
        
        ''' <summary>
        ''' BFECode and BFESubCode are independent columns. Nothing in this class ties one to the
        ''' other.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property BFECode() As String
            Get
                Try 
                    Return CType(Me(Me.tableSELDALIX_MstClntPrd2.BFECodeColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'BFECode' in table 'SELDALIX_MstClntPrd2' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableSELDALIX_MstClntPrd2.BFECodeColumn) = value
            End Set
        End Property
        
        ''' <summary>
        ''' Guarded text read, with DBNull reported through StrongTypingException that names
        ''' BFESubCode.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property BFESubCode() As String
            Get
                Try 
                    Return CType(Me(Me.tableSELDALIX_MstClntPrd2.BFESubCodeColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'BFESubCode' in table 'SELDALIX_MstClntPrd2' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableSELDALIX_MstClntPrd2.BFESubCodeColumn) = value
            End Set
        End Property
        
        ''' <summary>
        ''' date_open is typed as String, so it is returned as raw text and never parsed as a date.
        ''' Any date handling belongs to the caller.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property date_open() As String
            Get
                Try 
                    Return CType(Me(Me.tableSELDALIX_MstClntPrd2.date_openColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'date_open' in table 'SELDALIX_MstClntPrd2' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableSELDALIX_MstClntPrd2.date_openColumn) = value
            End Set
        End Property
        
        ''' <summary>
        ''' Guarded text read. The setter accepts Nothing, and how the DataColumn stores that
        ''' depends on its own settings.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property wrap_code() As String
            Get
                Try 
                    Return CType(Me(Me.tableSELDALIX_MstClntPrd2.wrap_codeColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'wrap_code' in table 'SELDALIX_MstClntPrd2' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableSELDALIX_MstClntPrd2.wrap_codeColumn) = value
            End Set
        End Property
        
        ''' <summary>
        ''' e_bank and e_bank_acc are separate text columns, each guarded on read and each able to
        ''' be null on its own.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property e_bank() As String
            Get
                Try 
                    Return CType(Me(Me.tableSELDALIX_MstClntPrd2.e_bankColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'e_bank' in table 'SELDALIX_MstClntPrd2' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableSELDALIX_MstClntPrd2.e_bankColumn) = value
            End Set
        End Property
        
        ''' <summary>
        ''' Guarded text read, with the same StrongTypingException path on DBNull.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property e_bank_acc() As String
            Get
                Try 
                    Return CType(Me(Me.tableSELDALIX_MstClntPrd2.e_bank_accColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'e_bank_acc' in table 'SELDALIX_MstClntPrd2' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableSELDALIX_MstClntPrd2.e_bank_accColumn) = value
            End Set
        End Property
        
        ''' <summary>
        ''' Plain text column. The row applies no format checks when it is read or assigned.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property OP_ip() As String
            Get
                Try 
                    Return CType(Me(Me.tableSELDALIX_MstClntPrd2.OP_ipColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'OP_ip' in table 'SELDALIX_MstClntPrd2' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableSELDALIX_MstClntPrd2.OP_ipColumn) = value
            End Set
        End Property
        
        ''' <summary>
        ''' Guarded text read. Assigning it marks the row modified like every other setter on this
        ''' class.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property client_name() As String
            Get
                Try 
                    Return CType(Me(Me.tableSELDALIX_MstClntPrd2.client_nameColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'client_name' in table 'SELDALIX_MstClntPrd2' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableSELDALIX_MstClntPrd2.client_nameColumn) = value
            End Set
        End Property
        
        ''' <summary>
        ''' currency is the last column and is also stored as free text. Any comparison against
        ''' other rows' currency is an ordinary String comparison done by callers.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property currency() As String
            Get
                Try 
                    Return CType(Me(Me.tableSELDALIX_MstClntPrd2.currencyColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'currency' in table 'SELDALIX_MstClntPrd2' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableSELDALIX_MstClntPrd2.currencyColumn) = value
            End Set
        End Property
        
    End Class
    
End Class
End Namespace
