' Typed row classes for three tables of the DsProGenFo dataset: a model-portfolio fund list,
' per-stock model-portfolio details, and a SELDALIX_MstClntPrd2 client-product record. Each row's
' constructor caches its owning typed table, and every property then reads or writes one cell
' through that table's column object and the DataRow indexer. Most getters catch the
' InvalidCastException that a DBNull cell causes and rethrow it as a StrongTypingException naming
' the column and table. Callers are expected to test the matching IsXNull function before reading,
' and SetXNull writes DBNull back. Option Strict Off allows implicit narrowing conversions in the
' file, though every read here uses an explicit CType.
Option Strict Off
Option Explicit On

Imports System
Imports System.Data

Namespace RenvaNor
Partial Public Class DsProGenFo
    Inherits Global.System.Data.DataSet
    
    Partial Public Class ModelPortfolioFundListRow
        Inherits Global.System.Data.DataRow
        
        ''' <summary>
        ''' The constructor is Friend, so code outside this assembly cannot create rows directly and
        ''' must go through the owning table, which supplies the DataRowBuilder.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            ' The base constructor must run first because it binds the row to its table, and
            ' Me.Table has no value before that.
            MyBase.New(rb)
            ' Caches the typed table once so each property can reach its column objects without
            ' casting on every access. If the row belonged to any other table type, this cast
            ' would fail here with InvalidCastException.
            Me.tableModelPortfolioFundList = CType(Me.Table,ModelPortfolioFundListDataTable)
        End Sub
        
        ''' <summary>
        ''' Unlike the other properties of this row, qFundCode has no IsNull/SetNull pair, and its
        ''' getter does not translate a cast failure.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property qFundCode() As String
            Get
                ' A DBNull cell makes CType raise a plain InvalidCastException here, without the
                ' column-named StrongTypingException that the guarded getters produce.
                Return CType(Me(Me.tableModelPortfolioFundList.qFundCodeColumn),String)
            End Get
            Set
                ' Writing through the indexer runs the table's column checks and raises its
                ' column-change events. An open BeginEdit holds the value as the proposed version
                ' until EndEdit.
                Me(Me.tableModelPortfolioFundList.qFundCodeColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property FundName() As String
            Get
                ' As with qFundCode, nothing guards against DBNull here, so an empty cell surfaces
                ' as a bare InvalidCastException from the cast.
                Return CType(Me(Me.tableModelPortfolioFundList.FundNameColumn),String)
            End Get
            Set
                Me(Me.tableModelPortfolioFundList.FundNameColumn) = value
            End Set
        End Property
        
        ''' <summary>
        ''' NAV is Decimal, while InvestmentAmt and CashBalance in this row are Double. In VB,
        ''' mixing them in arithmetic widens the Decimal to Double, so, for example, NAV 10.25D
        ''' times 200.0 gives the Double 2050.0.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property NAV() As Decimal
            Get
                ' The Try is needed because a DBNull cell cannot be cast to Decimal. Only
                ' InvalidCastException is translated, and any other exception passes through
                ' unchanged.
                Try 
                    ' For example, a cell holding 12.3456 returns 12.3456D, while a DBNull cell
                    ' jumps to the Catch.
                    Return CType(Me(Me.tableModelPortfolioFundList.NAVColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    ' The cast failure is kept as the inner exception, so its original message and
                    ' stack stay available to whoever handles this.
                    Throw New Global.System.Data.StrongTypingException("The value for column 'NAV' in table 'ModelPortfolioFundList' is DBNull.", e)
                End Try
            End Get
            Set
                ' Assigning a value replaces any DBNull that SetNAVNull stored earlier, so
                ' IsNAVNull returns False afterwards.
                Me(Me.tableModelPortfolioFundList.NAVColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property InvestmentAmt() As Double
            Get
                ' Same guard as NAV, for a Double column. Without it, callers would get an
                ' InvalidCastException that does not say which column was empty.
                Try 
                    ' For example, a stored 1500 comes back as 1500.0, and a DBNull cell raises
                    ' StrongTypingException, so check IsInvestmentAmtNull first when the column
                    ' may be empty.
                    Return CType(Me(Me.tableModelPortfolioFundList.InvestmentAmtColumn),Double)
                Catch e As Global.System.InvalidCastException
                    ' The message names both column and table, which is what distinguishes this
                    ' failure from those of the other guarded getters in the dataset.
                    Throw New Global.System.Data.StrongTypingException("The value for column 'InvestmentAmt' in table 'ModelPortfolioFundList' is DBN"& _ 
                            "ull.", e)
                End Try
            End Get
            Set
                Me(Me.tableModelPortfolioFundList.InvestmentAmtColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property CashBalance() As Double
            Get
                ' The pattern matches InvestmentAmt: a numeric cell is returned as Double, and a
                ' DBNull cell becomes a StrongTypingException.
                Try 
                    ' The value is returned exactly as stored, with no rounding or sign handling
                    ' here, so a negative balance reads back as a negative Double.
                    Return CType(Me(Me.tableModelPortfolioFundList.CashBalanceColumn),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'CashBalance' in table 'ModelPortfolioFundList' is DBNu"& _ 
                            "ll.", e)
                End Try
            End Get
            Set
                ' Setting a number here overwrites a DBNull left by SetCashBalanceNull.
                Me(Me.tableModelPortfolioFundList.CashBalanceColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function IsNAVNull() As Boolean
            ' Test this before reading NAV. It returns True only for DBNull, so a stored 0 counts
            ' as a value and reads back as 0D.
            Return Me.IsNull(Me.tableModelPortfolioFundList.NAVColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub SetNAVNull()
            ' Convert.DBNull is the same object as DBNull.Value. After this call the NAV getter
            ' throws until a number is assigned again.
            Me(Me.tableModelPortfolioFundList.NAVColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function IsInvestmentAmtNull() As Boolean
            ' Returns True only when the cell holds DBNull, which is exactly the case in which
            ' InvestmentAmt's getter throws.
            Return Me.IsNull(Me.tableModelPortfolioFundList.InvestmentAmtColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub SetInvestmentAmtNull()
            ' Clears the amount to DBNull rather than 0, so later readers must check
            ' IsInvestmentAmtNull instead of reading the property.
            Me(Me.tableModelPortfolioFundList.InvestmentAmtColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function IsCashBalanceNull() As Boolean
            ' Use this as the guard before reading CashBalance. A 0.0 balance returns False.
            Return Me.IsNull(Me.tableModelPortfolioFundList.CashBalanceColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub SetCashBalanceNull()
            ' Stores DBNull, so the CashBalance getter will raise StrongTypingException until a
            ' value is set.
            Me(Me.tableModelPortfolioFundList.CashBalanceColumn) = Global.System.Convert.DBNull
        End Sub
    End Class
    
    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    Public Class ModelPortfolioFundDetailsRow
        Inherits Global.System.Data.DataRow
        
        ''' <summary>
        ''' Set once in the constructor and used by every property to locate its column. It refers
        ''' to the row's own table, so column changes made through it affect this row's table
        ''' directly.
        ''' </summary>
        Private tableModelPortfolioFundDetails As ModelPortfolioFundDetailsDataTable
        
        ''' <summary>
        ''' Rows are created by the owning table through its DataRowBuilder. Because the constructor
        ''' is Friend, code in other assemblies cannot build one.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            ' Must precede the cast below, since the base constructor is what attaches the row to
            ' its table.
            MyBase.New(rb)
            ' Any later property access relies on this field being set, which is why it is
            ' assigned in the constructor, not lazily.
            Me.tableModelPortfolioFundDetails = CType(Me.Table,ModelPortfolioFundDetailsDataTable)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property qStockCode() As String
            Get
                ' Unlike qFundCode in the fund list row, this code column is guarded, so a DBNull
                ' cell gives a StrongTypingException naming qStockCode.
                Try 
                    ' The cell value is returned as text without trimming, so any padding stored
                    ' in it is kept.
                    Return CType(Me(Me.tableModelPortfolioFundDetails.qStockCodeColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'qStockCode' in table 'ModelPortfolioFundDetails' is DBN"& _ 
                            "ull.", e)
                End Try
            End Get
            Set
                Me(Me.tableModelPortfolioFundDetails.qStockCodeColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property StockName() As String
            Get
                Try 
                    ' A DBNull name raises StrongTypingException. Test IsStockNameNull first when
                    ' rows may lack a name.
                    Return CType(Me(Me.tableModelPortfolioFundDetails.StockNameColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'StockName' in table 'ModelPortfolioFundDetails' is DBNu"& _ 
                            "ll.", e)
                End Try
            End Get
            Set
                Me(Me.tableModelPortfolioFundDetails.StockNameColumn) = value
            End Set
        End Property
        
        ''' <summary>
        ''' Holding is Decimal while Price is Double. A product such as Holding 100D times Price 2.5
        ''' widens to the Double 250.0 in VB.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property Holding() As Decimal
            Get
                ' The guard translates the DBNull cast failure, while a stored numeric value is
                ' returned unchanged.
                Try 
                    Return CType(Me(Me.tableModelPortfolioFundDetails.HoldingColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Holding' in table 'ModelPortfolioFundDetails' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableModelPortfolioFundDetails.HoldingColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property Price() As Double
            Get
                Try 
                    ' For example, a stored 2.5 comes back as 2.5, and a DBNull cell raises
                    ' StrongTypingException naming Price.
                    Return CType(Me(Me.tableModelPortfolioFundDetails.PriceColumn),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Price' in table 'ModelPortfolioFundDetails' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableModelPortfolioFundDetails.PriceColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property ModelPct() As Double
            Get
                ' The getter returns the raw Double in the cell. No scaling or rounding is applied
                ' here, so the value means whatever the filler of the table stored.
                Try 
                    Return CType(Me(Me.tableModelPortfolioFundDetails.ModelPctColumn),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'ModelPct' in table 'ModelPortfolioFundDetails' is DBNu"& _ 
                            "ll.", e)
                End Try
            End Get
            Set
                Me(Me.tableModelPortfolioFundDetails.ModelPctColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property NAV() As Decimal
            Get
                ' This NAV column belongs to the details table and is separate from NAV in the
                ' fund list row, though both are read as Decimal.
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
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property MarketValueFC() As Double
            Get
                ' Read as Double, with the same DBNull translation as the other numeric columns of
                ' this row.
                Try 
                    Return CType(Me(Me.tableModelPortfolioFundDetails.MarketValueFCColumn),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'MarketValueFC' in table 'ModelPortfolioFundDetails' is DB"& _ 
                            "Null.", e)
                End Try
            End Get
            Set
                Me(Me.tableModelPortfolioFundDetails.MarketValueFCColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property NavPct() As Double
            Get
                ' The value is returned as stored, and nothing here checks a range, so values
                ' above 100 or below 0 pass through unchanged.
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
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function IsqStockCodeNull() As Boolean
            ' Returns True only for DBNull. An empty string in the cell counts as a value.
            Return Me.IsNull(Me.tableModelPortfolioFundDetails.qStockCodeColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub SetqStockCodeNull()
            ' After this call the qStockCode getter throws StrongTypingException until a code is
            ' assigned.
            Me(Me.tableModelPortfolioFundDetails.qStockCodeColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function IsStockNameNull() As Boolean
            ' Check this before reading StockName when rows may be partly filled.
            Return Me.IsNull(Me.tableModelPortfolioFundDetails.StockNameColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub SetStockNameNull()
            ' Stores DBNull, not an empty string, so IsStockNameNull reports True afterwards.
            Me(Me.tableModelPortfolioFundDetails.StockNameColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function IsHoldingNull() As Boolean
            ' A Holding of 0 returns False here. Only DBNull counts as null.
            Return Me.IsNull(Me.tableModelPortfolioFundDetails.HoldingColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub SetHoldingNull()
            ' Clears Holding to DBNull, so its Decimal getter will throw until a value is set.
            Me(Me.tableModelPortfolioFundDetails.HoldingColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function IsPriceNull() As Boolean
            ' Guards the Price getter, which throws on DBNull.
            Return Me.IsNull(Me.tableModelPortfolioFundDetails.PriceColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub SetPriceNull()
            ' After this call, reading Price raises StrongTypingException.
            Me(Me.tableModelPortfolioFundDetails.PriceColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function IsModelPctNull() As Boolean
            ' True only when ModelPct holds DBNull. A 0.0 percentage is a value.
            Return Me.IsNull(Me.tableModelPortfolioFundDetails.ModelPctColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub SetModelPctNull()
            ' Stores DBNull so the column reads as missing rather than zero.
            Me(Me.tableModelPortfolioFundDetails.ModelPctColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function IsNAVNull() As Boolean
            ' This tests the details table's NAV column, not the fund list's column of the same
            ' name.
            Return Me.IsNull(Me.tableModelPortfolioFundDetails.NAVColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub SetNAVNull()
            ' Writes DBNull into this row's NAV. Rows of the fund list table are not touched.
            Me(Me.tableModelPortfolioFundDetails.NAVColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function IsMarketValueFCNull() As Boolean
            ' Test this before reading MarketValueFC, whose getter throws on DBNull.
            Return Me.IsNull(Me.tableModelPortfolioFundDetails.MarketValueFCColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub SetMarketValueFCNull()
            ' Clears MarketValueFC to DBNull rather than 0.
            Me(Me.tableModelPortfolioFundDetails.MarketValueFCColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function IsNavPctNull() As Boolean
            ' Returns True only for DBNull, so a stored 0.0 reads as present.
            Return Me.IsNull(Me.tableModelPortfolioFundDetails.NavPctColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub SetNavPctNull()
            ' After this call, the NavPct getter throws until a value is assigned.
            Me(Me.tableModelPortfolioFundDetails.NavPctColumn) = Global.System.Convert.DBNull
        End Sub
    End Class
    
    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    Partial Public Class SELDALIX_MstClntPrd2Row
        Inherits Global.System.Data.DataRow
        
        ''' <summary>
        ''' As in the other rows, the owning table builds instances through its DataRowBuilder, and
        ''' code outside this assembly cannot call New.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            ' Runs first so that Me.Table is bound before the cast below reads it.
            MyBase.New(rb)
            ' Caches the typed table that all properties of this row use to find their column
            ' objects.
            Me.tableSELDALIX_MstClntPrd2 = CType(Me.Table,SELDALIX_MstClntPrd2DataTable)
        End Sub
        
        ''' <summary>
        ''' Like qFundCode, code has no DBNull guard in its getter.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property code() As String
            Get
                ' A DBNull cell makes this cast raise a plain InvalidCastException rather than a
                ' StrongTypingException.
                Return CType(Me(Me.tableSELDALIX_MstClntPrd2.codeColumn),String)
            End Get
            Set
                ' The assignment goes through the indexer, so the table's column constraints are
                ' checked when it is written.
                Me(Me.tableSELDALIX_MstClntPrd2.codeColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property acct_no() As String
            Get
                ' A DBNull account number becomes a StrongTypingException naming acct_no. To test
                ' first, use the base IsNull with this column object.
                Try 
                    Return CType(Me(Me.tableSELDALIX_MstClntPrd2.acct_noColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'acct_no' in table 'SELDALIX_MstClntPrd2' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableSELDALIX_MstClntPrd2.acct_noColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property prod_code() As String
            Get
                Try 
                    ' The value is returned as stored text. No format or length check happens in
                    ' this getter.
                    Return CType(Me(Me.tableSELDALIX_MstClntPrd2.prod_codeColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'prod_code' in table 'SELDALIX_MstClntPrd2' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableSELDALIX_MstClntPrd2.prod_codeColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property client_code() As String
            Get
                Try 
                    ' This follows the same guarded pattern as the other string columns of this
                    ' row, and only a DBNull cell triggers the Catch.
                    Return CType(Me(Me.tableSELDALIX_MstClntPrd2.client_codeColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'client_code' in table 'SELDALIX_MstClntPrd2' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableSELDALIX_MstClntPrd2.client_codeColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property branch() As String
            Get
                Try 
                    ' The branch value is returned unchanged, and DBNull is reported as
                    ' StrongTypingException.
                    Return CType(Me(Me.tableSELDALIX_MstClntPrd2.branchColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'branch' in table 'SELDALIX_MstClntPrd2' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableSELDALIX_MstClntPrd2.branchColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property BFECode() As String
            Get
                Try 
                    ' Same DBNull translation as the other guarded getters. The text is passed
                    ' through without change.
                    Return CType(Me(Me.tableSELDALIX_MstClntPrd2.BFECodeColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'BFECode' in table 'SELDALIX_MstClntPrd2' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableSELDALIX_MstClntPrd2.BFECodeColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property BFESubCode() As String
            Get
                Try 
                    ' This column is read independently of BFECode, and nothing here checks that
                    ' the two agree.
                    Return CType(Me(Me.tableSELDALIX_MstClntPrd2.BFESubCodeColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'BFESubCode' in table 'SELDALIX_MstClntPrd2' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableSELDALIX_MstClntPrd2.BFESubCodeColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property date_open() As String
            Get
                ' date_open is held as a String, so no date parsing or validation happens here.
                ' Comparing two values compares text, so ordering follows the characters rather
                ' than calendar order.
                Try 
                    Return CType(Me(Me.tableSELDALIX_MstClntPrd2.date_openColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'date_open' in table 'SELDALIX_MstClntPrd2' is DBNull.", e)
                End Try
            End Get
            Set
                ' Any string is accepted as written, and nothing here checks that it forms a date.
                Me(Me.tableSELDALIX_MstClntPrd2.date_openColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property wrap_code() As String
            Get
                Try 
                    ' A DBNull cell raises StrongTypingException naming wrap_code.
                    Return CType(Me(Me.tableSELDALIX_MstClntPrd2.wrap_codeColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'wrap_code' in table 'SELDALIX_MstClntPrd2' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableSELDALIX_MstClntPrd2.wrap_codeColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property e_bank() As String
            Get
                Try 
                    ' The value is returned as stored text, and a DBNull cell is reported as
                    ' StrongTypingException naming e_bank.
                    Return CType(Me(Me.tableSELDALIX_MstClntPrd2.e_bankColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'e_bank' in table 'SELDALIX_MstClntPrd2' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableSELDALIX_MstClntPrd2.e_bankColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property e_bank_acc() As String
            Get
                Try 
                    ' This column is read separately from e_bank, and nothing here checks that the
                    ' two are consistent.
                    Return CType(Me(Me.tableSELDALIX_MstClntPrd2.e_bank_accColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'e_bank_acc' in table 'SELDALIX_MstClntPrd2' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableSELDALIX_MstClntPrd2.e_bank_accColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property OP_ip() As String
            Get
                Try 
                    ' The text is returned as stored, without parsing it into any other type.
                    Return CType(Me(Me.tableSELDALIX_MstClntPrd2.OP_ipColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'OP_ip' in table 'SELDALIX_MstClntPrd2' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableSELDALIX_MstClntPrd2.OP_ipColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property client_name() As String
            Get
                Try 
                    ' A missing name surfaces as StrongTypingException rather than Nothing or an
                    ' empty string.
                    Return CType(Me(Me.tableSELDALIX_MstClntPrd2.client_nameColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'client_name' in table 'SELDALIX_MstClntPrd2' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableSELDALIX_MstClntPrd2.client_nameColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property currency() As String
            Get
                Try 
                    ' Returned as stored text. No conversion to a currency type or code list
                    ' happens in this row.
                    Return CType(Me(Me.tableSELDALIX_MstClntPrd2.currencyColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'currency' in table 'SELDALIX_MstClntPrd2' is DBNull.", e)
                End Try
            End Get
            Set
                ' Writing any string replaces a DBNull. To store DBNull, assign through the base
                ' indexer with the column object.
                Me(Me.tableSELDALIX_MstClntPrd2.currencyColumn) = value
            End Set
        End Property
        
    End Class
    
End Class
End Namespace
