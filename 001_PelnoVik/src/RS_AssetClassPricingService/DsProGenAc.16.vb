' Strongly typed row classes for a DataSet, each exposing the columns of one result table as
' ordinary properties. Every property reads or writes the base DataRow indexer, using a column
' object taken from the typed table reference that the row caches when it is built. Getters cast
' the stored Object to the column's CLR type. Only some getters turn a DBNull cast failure into a
' StrongTypingException, and those columns come with IsXNull and SetXNull helpers. Rows are made
' only through the Friend constructor taking a DataRowBuilder, so the owning DataTable creates
' them and they are never created on their own.
Option Strict Off
Option Explicit On

Imports System
Imports System.Data
Imports System.Diagnostics
Imports System.Xml.Serialization

Namespace RS_AssetClassPricingService
    
    Partial Public Class DsProGenAc
        Inherits Global.System.Data.DataSet
        
        Partial Public Class aaAAAACFundCalsavoRow
            Inherits Global.System.Data.DataRow
            
            ''' <summary>
            ''' The DebuggerNonUserCode attribute makes the debugger step over this accessor by
            ''' default, so breakpoints are needed to stop inside it. Like every column property in
            ''' this row, it reads through the cached typed table rather than looking up the column
            ''' by name.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Property MgtFeeRate() As Double
                Get
                    ' The getter has no null check. If this cell holds DBNull, the conversion to
                    ' Double fails with a plain InvalidCastException instead of the
                    ' StrongTypingException that the guarded getters raise. Callers should make
                    ' sure the column is populated before reading it.
                    Return CType(Me(Me.tableaaAAAACFundCalsavo.MgtFeeRateColumn),Double)
                End Get
                Set
                    ' Assigning through the DataRow indexer runs the table's column validation and
                    ' change events. Inside BeginEdit the change stays pending until EndEdit or
                    ' CancelEdit. A rejected value throws here, and the row keeps its old value.
                    Me(Me.tableaaAAAACFundCalsavo.MgtFeeRateColumn) = value
                End Set
            End Property
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Property TrusteeFeeRate() As Double
                Get
                    Return CType(Me(Me.tableaaAAAACFundCalsavo.TrusteeFeeRateColumn),Double)
                End Get
                Set
                    Me(Me.tableaaAAAACFundCalsavo.TrusteeFeeRateColumn) = value
                End Set
            End Property
            
            ''' <summary>
            ''' uFundMargin follows the same pattern as the two fee rates above: it is a Double read
            ''' straight from the cell with no DBNull guard.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Property uFundMargin() As Double
                Get
                    Return CType(Me(Me.tableaaAAAACFundCalsavo.uFundMarginColumn),Double)
                End Get
                Set
                    Me(Me.tableaaAAAACFundCalsavo.uFundMarginColumn) = value
                End Set
            End Property
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Property Active() As Short
                Get
                    ' Because Option Strict is Off, CType on an Object goes through the Visual
                    ' Basic runtime conversion. A numeric value in range is narrowed to Short, but
                    ' DBNull or an unconvertible value throws.
                    Return CType(Me(Me.tableaaAAAACFundCalsavo.ActiveColumn),Short)
                End Get
                Set
                    Me(Me.tableaaAAAACFundCalsavo.ActiveColumn) = value
                End Set
            End Property
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Property qPoolID() As String
                Get
                    ' Converting DBNull to String is not allowed, so an empty qPoolID cell throws
                    ' InvalidCastException here. It does not give Nothing or an empty string.
                    Return CType(Me(Me.tableaaAAAACFundCalsavo.qPoolIDColumn),String)
                End Get
                Set
                    Me(Me.tableaaAAAACFundCalsavo.qPoolIDColumn) = value
                End Set
            End Property
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Property KeyInDate() As Date
                Get
                    ' A DBNull date cell fails the same way. There is no default date substituted
                    ' for it.
                    Return CType(Me(Me.tableaaAAAACFundCalsavo.KeyInDateColumn),Date)
                End Get
                Set
                    Me(Me.tableaaAAAACFundCalsavo.KeyInDateColumn) = value
                End Set
            End Property
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Property KeyInBy() As String
                Get
                    Return CType(Me(Me.tableaaAAAACFundCalsavo.KeyInByColumn),String)
                End Get
                Set
                    Me(Me.tableaaAAAACFundCalsavo.KeyInByColumn) = value
                End Set
            End Property
        End Class
        
        '''<summary>
        '''Represents strongly named DataRow class.
        '''</summary>
        Public Class pBoAAAACPricingTrnMainRecRow
            Inherits Global.System.Data.DataRow
            
            ''' <summary>
            ''' This holds the owning table, typed as pBoAAAACPricingTrnMainRecDataTable. It is set
            ''' once in the constructor, and every property uses it to find its DataColumn without a
            ''' name lookup each time.
            ''' </summary>
            Private tablepBoAAAACPricingTrnMainRec As pBoAAAACPricingTrnMainRecDataTable
            
            ''' <summary>
            ''' This constructor is Friend and needs a DataRowBuilder, so rows come from the table's
            ''' NewRow or load paths and not from outside code. That keeps Me.Table assigned before
            ''' the typed cast below runs.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
                MyBase.New(rb)
                ' The cast ties this row to its table type. If the row builder belonged to another
                ' table type, this line would throw InvalidCastException and no row would be made.
                Me.tablepBoAAAACPricingTrnMainRec = CType(Me.Table,pBoAAAACPricingTrnMainRecDataTable)
            End Sub
            
            ''' <summary>
            ''' uFundCode has no DBNull guard, just like the other unguarded columns. A missing
            ''' value surfaces as a raw InvalidCastException.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Property uFundCode() As String
                Get
                    Return CType(Me(Me.tablepBoAAAACPricingTrnMainRec.uFundCodeColumn),String)
                End Get
                Set
                    Me(Me.tablepBoAAAACPricingTrnMainRec.uFundCodeColumn) = value
                End Set
            End Property
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Property uFundName() As String
                Get
                    ' The Try block here separates nullable columns from required ones. Only
                    ' uFundName, LastBuyPrice and LastSellPrice in this row are wrapped, and each
                    ' of them has a matching IsXNull and SetXNull pair below.
                    Try 
                        Return CType(Me(Me.tablepBoAAAACPricingTrnMainRec.uFundNameColumn),String)
                    Catch e As Global.System.InvalidCastException
                        ' The cast failure is rethrown as StrongTypingException, with the original
                        ' InvalidCastException kept as the inner exception. Code that catches
                        ' StrongTypingException therefore sees nulls in these columns, while
                        ' failures in unguarded columns pass through as InvalidCastException.
                        Throw New Global.System.Data.StrongTypingException("The value for column 'uFundName' in table 'pBoAAAACPricingTrnMainRec' is DBNull.", e)
                    End Try
                End Get
                Set
                    Me(Me.tablepBoAAAACPricingTrnMainRec.uFundNameColumn) = value
                End Set
            End Property
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Property ValueDate() As Date
                Get
                    ' ValueDate and LastValueDate are both unguarded Date columns. Reading either
                    ' one when it is DBNull throws InvalidCastException.
                    Return CType(Me(Me.tablepBoAAAACPricingTrnMainRec.ValueDateColumn),Date)
                End Get
                Set
                    Me(Me.tablepBoAAAACPricingTrnMainRec.ValueDateColumn) = value
                End Set
            End Property
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Property LastValueDate() As Date
                Get
                    Return CType(Me(Me.tablepBoAAAACPricingTrnMainRec.LastValueDateColumn),Date)
                End Get
                Set
                    Me(Me.tablepBoAAAACPricingTrnMainRec.LastValueDateColumn) = value
                End Set
            End Property
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Property NAV() As Decimal
                Get
                    ' NAV is stored as Decimal, while the buy and sell prices below are Double.
                    ' Code that combines them has to convert one side, and any Double value passed
                    ' through Decimal loses its binary rounding the other way.
                    Return CType(Me(Me.tablepBoAAAACPricingTrnMainRec.NAVColumn),Decimal)
                End Get
                Set
                    Me(Me.tablepBoAAAACPricingTrnMainRec.NAVColumn) = value
                End Set
            End Property
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Property BuyPrice() As Double
                Get
                    ' BuyPrice and SellPrice are required Doubles with no null guard. Unlike
                    ' LastBuyPrice and LastSellPrice, they have no IsNull or SetNull helpers.
                    Return CType(Me(Me.tablepBoAAAACPricingTrnMainRec.BuyPriceColumn),Double)
                End Get
                Set
                    Me(Me.tablepBoAAAACPricingTrnMainRec.BuyPriceColumn) = value
                End Set
            End Property
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Property SellPrice() As Double
                Get
                    Return CType(Me(Me.tablepBoAAAACPricingTrnMainRec.SellPriceColumn),Double)
                End Get
                Set
                    Me(Me.tablepBoAAAACPricingTrnMainRec.SellPriceColumn) = value
                End Set
            End Property
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Property LastBuyPrice() As Double
                Get
                    ' For example, after SetLastBuyPriceNull the cell holds DBNull. This cast then
                    ' fails, and the Catch below turns the failure into a StrongTypingException
                    ' that names LastBuyPrice.
                    Try 
                        Return CType(Me(Me.tablepBoAAAACPricingTrnMainRec.LastBuyPriceColumn),Double)
                    Catch e As Global.System.InvalidCastException
                        ' The message is split across two source lines with & _ concatenation. The
                        ' resulting text still matches the pattern used by the other guarded
                        ' getters.
                        Throw New Global.System.Data.StrongTypingException("The value for column 'LastBuyPrice' in table 'pBoAAAACPricingTrnMainRec' is DBNu"& _ 
                                "ll.", e)
                    End Try
                End Get
                Set
                    ' Setting a number here replaces any DBNull, so IsLastBuyPriceNull returns
                    ' False afterwards.
                    Me(Me.tablepBoAAAACPricingTrnMainRec.LastBuyPriceColumn) = value
                End Set
            End Property
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Property LastSellPrice() As Double
                Get
                    Try 
                        ' This guard works the same way as the one for LastBuyPrice, but for the
                        ' sell side.
                        Return CType(Me(Me.tablepBoAAAACPricingTrnMainRec.LastSellPriceColumn),Double)
                    Catch e As Global.System.InvalidCastException
                        Throw New Global.System.Data.StrongTypingException("The value for column 'LastSellPrice' in table 'pBoAAAACPricingTrnMainRec' is DBN"& _ 
                                "ull.", e)
                    End Try
                End Get
                Set
                    Me(Me.tablepBoAAAACPricingTrnMainRec.LastSellPriceColumn) = value
                End Set
            End Property
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Property Check1() As Decimal
                Get
                    ' Check1 is an unguarded Decimal column. It must hold a value before it is
                    ' read.
                    Return CType(Me(Me.tablepBoAAAACPricingTrnMainRec.Check1Column),Decimal)
                End Get
                Set
                    Me(Me.tablepBoAAAACPricingTrnMainRec.Check1Column) = value
                End Set
            End Property
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Property CloseFlag() As String
                Get
                    ' CloseFlag is read as a String with no null guard. The row does not check or
                    ' restrict which flag values are allowed.
                    Return CType(Me(Me.tablepBoAAAACPricingTrnMainRec.CloseFlagColumn),String)
                End Get
                Set
                    Me(Me.tablepBoAAAACPricingTrnMainRec.CloseFlagColumn) = value
                End Set
            End Property
            
            ''' <summary>
            ''' Calling this before reading uFundName avoids the exception. When it returns True,
            ''' the uFundName getter would throw StrongTypingException.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Function IsuFundNameNull() As Boolean
                ' DataRow.IsNull checks the row's default version of the cell, so for a row being
                ' edited it reports the proposed value.
                Return Me.IsNull(Me.tablepBoAAAACPricingTrnMainRec.uFundNameColumn)
            End Function
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Sub SetuFundNameNull()
                ' Convert.DBNull is the same object as DBNull.Value. Writing it clears the cell,
                ' but it passes column validation only if the column allows nulls.
                Me(Me.tablepBoAAAACPricingTrnMainRec.uFundNameColumn) = Global.System.Convert.DBNull
            End Sub
            
            ''' <summary>
            ''' IsLastBuyPriceNull pairs with the LastBuyPrice getter, so a caller can decide
            ''' whether to read the price or treat it as missing.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Function IsLastBuyPriceNull() As Boolean
                Return Me.IsNull(Me.tablepBoAAAACPricingTrnMainRec.LastBuyPriceColumn)
            End Function
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Sub SetLastBuyPriceNull()
                ' Clearing LastBuyPrice does not affect LastSellPrice. Each column must be cleared
                ' on its own.
                Me(Me.tablepBoAAAACPricingTrnMainRec.LastBuyPriceColumn) = Global.System.Convert.DBNull
            End Sub
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Function IsLastSellPriceNull() As Boolean
                ' IsLastSellPriceNull is the null check for LastSellPrice, the nullable column
                ' that pairs with LastBuyPrice.
                Return Me.IsNull(Me.tablepBoAAAACPricingTrnMainRec.LastSellPriceColumn)
            End Function
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Sub SetLastSellPriceNull()
                ' After this call, IsLastSellPriceNull returns True and the LastSellPrice getter
                ' throws StrongTypingException until a value is written again.
                Me(Me.tablepBoAAAACPricingTrnMainRec.LastSellPriceColumn) = Global.System.Convert.DBNull
            End Sub
        End Class
        
        '''<summary>
        '''Represents strongly named DataRow class.
        '''</summary>
        Public Class sp_GetUFundGAVRow
            Inherits Global.System.Data.DataRow
            
            ''' <summary>
            ''' This holds the typed table that owns this row, and GAV looks up its column through
            ''' it.
            ''' </summary>
            Private tablesp_GetUFundGAV As sp_GetUFundGAVDataTable
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
                MyBase.New(rb)
                ' As in the other rows, the cast needs Me.Table to be an sp_GetUFundGAVDataTable.
                ' Otherwise construction fails.
                Me.tablesp_GetUFundGAV = CType(Me.Table,sp_GetUFundGAVDataTable)
            End Sub
            
            ''' <summary>
            ''' GAV is the only column in this row, and it may be null. Check IsGAVNull before
            ''' reading, or catch StrongTypingException.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Property GAV() As Decimal
                Get
                    Try 
                        Return CType(Me(Me.tablesp_GetUFundGAV.GAVColumn),Decimal)
                    Catch e As Global.System.InvalidCastException
                        ' The rethrow keeps the InvalidCastException as the inner exception. That
                        ' lets a handler tell a DBNull cell apart from a failure inside the
                        ' conversion.
                        Throw New Global.System.Data.StrongTypingException("The value for column 'GAV' in table 'sp_GetUFundGAV' is DBNull.", e)
                    End Try
                End Get
                Set
                    Me(Me.tablesp_GetUFundGAV.GAVColumn) = value
                End Set
            End Property
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Function IsGAVNull() As Boolean
                ' If this returns True, GAV has no value, so the caller must choose how to treat a
                ' missing GAV instead of reading it.
                Return Me.IsNull(Me.tablesp_GetUFundGAV.GAVColumn)
            End Function
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Sub SetGAVNull()
                ' Writing DBNull here is the only way this row offers to clear GAV. Assigning
                ' Nothing through the GAV setter is a separate case that this row does not handle.
                Me(Me.tablesp_GetUFundGAV.GAVColumn) = Global.System.Convert.DBNull
            End Sub
        End Class
        
        '''<summary>
        '''Represents strongly named DataRow class.
        '''</summary>
        Public Class BoAAAACAssetUnitHoldingHstRow
            Inherits Global.System.Data.DataRow
            
            ''' <summary>
            ''' This holds the typed table that owns this row, and every holding column is found
            ''' through it.
            ''' </summary>
            Private tableBoAAAACAssetUnitHoldingHst As BoAAAACAssetUnitHoldingHstDataTable
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
                MyBase.New(rb)
                ' The cast checks that the builder's table is a
                ' BoAAAACAssetUnitHoldingHstDataTable before any property can be used.
                Me.tableBoAAAACAssetUnitHoldingHst = CType(Me.Table,BoAAAACAssetUnitHoldingHstDataTable)
            End Sub
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Property ValueDate() As Date
                Get
                    ' Every column in this row is read without a DBNull guard, and the row has no
                    ' IsNull or SetNull helpers. A missing value in any column surfaces as
                    ' InvalidCastException.
                    Return CType(Me(Me.tableBoAAAACAssetUnitHoldingHst.ValueDateColumn),Date)
                End Get
                Set
                    Me(Me.tableBoAAAACAssetUnitHoldingHst.ValueDateColumn) = value
                End Set
            End Property
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Property uFundCode() As String
                Get
                    Return CType(Me(Me.tableBoAAAACAssetUnitHoldingHst.uFundCodeColumn),String)
                End Get
                Set
                    Me(Me.tableBoAAAACAssetUnitHoldingHst.uFundCodeColumn) = value
                End Set
            End Property
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Property CashPool() As Decimal
                Get
                    ' CashPool and Pool2 through Pool10 make ten Decimal columns with the same
                    ' unguarded get and set. A change to how one of them is converted should be
                    ' repeated in all ten.
                    Return CType(Me(Me.tableBoAAAACAssetUnitHoldingHst.CashPoolColumn),Decimal)
                End Get
                Set
                    Me(Me.tableBoAAAACAssetUnitHoldingHst.CashPoolColumn) = value
                End Set
            End Property
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Property Pool2() As Decimal
                Get
                    ' Pool2 follows the same pattern as CashPool. The numbering continues up to
                    ' Pool10.
                    Return CType(Me(Me.tableBoAAAACAssetUnitHoldingHst.Pool2Column),Decimal)
                End Get
                Set
                    Me(Me.tableBoAAAACAssetUnitHoldingHst.Pool2Column) = value
                End Set
            End Property
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Property Pool3() As Decimal
                Get
                    Return CType(Me(Me.tableBoAAAACAssetUnitHoldingHst.Pool3Column),Decimal)
                End Get
                Set
                    Me(Me.tableBoAAAACAssetUnitHoldingHst.Pool3Column) = value
                End Set
            End Property
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Property Pool4() As Decimal
                Get
                    Return CType(Me(Me.tableBoAAAACAssetUnitHoldingHst.Pool4Column),Decimal)
                End Get
                Set
                    Me(Me.tableBoAAAACAssetUnitHoldingHst.Pool4Column) = value
                End Set
            End Property
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Property Pool5() As Decimal
                Get
                    Return CType(Me(Me.tableBoAAAACAssetUnitHoldingHst.Pool5Column),Decimal)
                End Get
                Set
                    Me(Me.tableBoAAAACAssetUnitHoldingHst.Pool5Column) = value
                End Set
            End Property
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Property Pool6() As Decimal
                Get
                    Return CType(Me(Me.tableBoAAAACAssetUnitHoldingHst.Pool6Column),Decimal)
                End Get
                Set
                    Me(Me.tableBoAAAACAssetUnitHoldingHst.Pool6Column) = value
                End Set
            End Property
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Property Pool7() As Decimal
                Get
                    Return CType(Me(Me.tableBoAAAACAssetUnitHoldingHst.Pool7Column),Decimal)
                End Get
                Set
                    Me(Me.tableBoAAAACAssetUnitHoldingHst.Pool7Column) = value
                End Set
            End Property
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Property Pool8() As Decimal
                Get
                    Return CType(Me(Me.tableBoAAAACAssetUnitHoldingHst.Pool8Column),Decimal)
                End Get
                Set
                    Me(Me.tableBoAAAACAssetUnitHoldingHst.Pool8Column) = value
                End Set
            End Property
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Property Pool9() As Decimal
                Get
                    Return CType(Me(Me.tableBoAAAACAssetUnitHoldingHst.Pool9Column),Decimal)
                End Get
                Set
                    Me(Me.tableBoAAAACAssetUnitHoldingHst.Pool9Column) = value
                End Set
            End Property
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Property Pool10() As Decimal
                Get
                    ' Pool10 is the last of the numbered pool columns. After it, ExtraPool is a
                    ' String and not a Decimal.
                    Return CType(Me(Me.tableBoAAAACAssetUnitHoldingHst.Pool10Column),Decimal)
                End Get
                Set
                    Me(Me.tableBoAAAACAssetUnitHoldingHst.Pool10Column) = value
                End Set
            End Property
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Property ExtraPool() As String
                Get
                    ' ExtraPool is read as a String even though it sits beside the numeric pool
                    ' columns. The row does not parse or check its contents.
                    Return CType(Me(Me.tableBoAAAACAssetUnitHoldingHst.ExtraPoolColumn),String)
                End Get
                Set
                    Me(Me.tableBoAAAACAssetUnitHoldingHst.ExtraPoolColumn) = value
                End Set
            End Property
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Property KeyInDate() As Date
                Get
                    ' KeyInDate and KeyInBy are required in this row. They must be set before the
                    ' row is read back, or their getters throw.
                    Return CType(Me(Me.tableBoAAAACAssetUnitHoldingHst.KeyInDateColumn),Date)
                End Get
                Set
                    Me(Me.tableBoAAAACAssetUnitHoldingHst.KeyInDateColumn) = value
                End Set
            End Property
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Property KeyInBy() As String
                Get
                    ' A DBNull KeyInBy cell throws InvalidCastException here, just like the Date
                    ' column above it.
                    Return CType(Me(Me.tableBoAAAACAssetUnitHoldingHst.KeyInByColumn),String)
                End Get
                Set
                    Me(Me.tableBoAAAACAssetUnitHoldingHst.KeyInByColumn) = value
                End Set
            End Property
        End Class
        
        '''<summary>
        '''Represents strongly named DataRow class.
        '''</summary>
        Partial Public Class sp_GetACPoolDetailsRow
            Inherits Global.System.Data.DataRow
            
            ''' <summary>
            ''' This constructor follows the same Friend pattern as the other rows. The table
            ''' reference it assigns is what every property in this class uses.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
                MyBase.New(rb)
                ' If the builder's table is not an sp_GetACPoolDetailsDataTable, this cast throws,
                ' and none of the column properties would work.
                Me.tablesp_GetACPoolDetails = CType(Me.Table,sp_GetACPoolDetailsDataTable)
            End Sub
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Property Pools() As String
                Get
                    ' Pools and qFundCode are the two unguarded columns in this row. Every numeric
                    ' column below them is wrapped to report DBNull as StrongTypingException.
                    Return CType(Me(Me.tablesp_GetACPoolDetails.PoolsColumn),String)
                End Get
                Set
                    Me(Me.tablesp_GetACPoolDetails.PoolsColumn) = value
                End Set
            End Property
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Property qFundCode() As String
                Get
                    ' qFundCode has no null guard, so reading a DBNull value throws
                    ' InvalidCastException.
                    Return CType(Me(Me.tablesp_GetACPoolDetails.qFundCodeColumn),String)
                End Get
                Set
                    Me(Me.tablesp_GetACPoolDetails.qFundCodeColumn) = value
                End Set
            End Property
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Property PoolValue() As Decimal
                Get
                    ' PoolValue, MarketValue, CashValue, Capital and TotPoolTV are all Decimal
                    ' columns. Each getter wraps the cast the same way, so a null in any of them
                    ' produces a message naming that column.
                    Try 
                        Return CType(Me(Me.tablesp_GetACPoolDetails.PoolValueColumn),Decimal)
                    Catch e As Global.System.InvalidCastException
                        ' This row has no IsXNull helpers. To avoid the exception, callers can
                        ' check the base DataRow.IsNull with the table's PoolValue column before
                        ' reading.
                        Throw New Global.System.Data.StrongTypingException("The value for column 'PoolValue' in table 'sp_GetACPoolDetails' is DBNull.", e)
                    End Try
                End Get
                Set
                    Me(Me.tablesp_GetACPoolDetails.PoolValueColumn) = value
                End Set
            End Property
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Property MarketValue() As Decimal
                Get
                    Try 
                        ' MarketValue follows the same guard as PoolValue. Only the column named
                        ' in the exception message differs.
                        Return CType(Me(Me.tablesp_GetACPoolDetails.MarketValueColumn),Decimal)
                    Catch e As Global.System.InvalidCastException
                        Throw New Global.System.Data.StrongTypingException("The value for column 'MarketValue' in table 'sp_GetACPoolDetails' is DBNull.", e)
                    End Try
                End Get
                Set
                    Me(Me.tablesp_GetACPoolDetails.MarketValueColumn) = value
                End Set
            End Property
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Property CashValue() As Decimal
                Get
                    Try 
                        ' CashValue is guarded like the other Decimal values in this row.
                        Return CType(Me(Me.tablesp_GetACPoolDetails.CashValueColumn),Decimal)
                    Catch e As Global.System.InvalidCastException
                        Throw New Global.System.Data.StrongTypingException("The value for column 'CashValue' in table 'sp_GetACPoolDetails' is DBNull.", e)
                    End Try
                End Get
                Set
                    Me(Me.tablesp_GetACPoolDetails.CashValueColumn) = value
                End Set
            End Property
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Property Capital() As Decimal
                Get
                    Try 
                        ' Capital is guarded the same way. A missing value raises
                        ' StrongTypingException and not a raw cast error.
                        Return CType(Me(Me.tablesp_GetACPoolDetails.CapitalColumn),Decimal)
                    Catch e As Global.System.InvalidCastException
                        Throw New Global.System.Data.StrongTypingException("The value for column 'Capital' in table 'sp_GetACPoolDetails' is DBNull.", e)
                    End Try
                End Get
                Set
                    Me(Me.tablesp_GetACPoolDetails.CapitalColumn) = value
                End Set
            End Property
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Property TotPoolTV() As Decimal
                Get
                    Try 
                        ' TotPoolTV is the last Decimal column with a guard. The two columns after
                        ' it are Doubles.
                        Return CType(Me(Me.tablesp_GetACPoolDetails.TotPoolTVColumn),Decimal)
                    Catch e As Global.System.InvalidCastException
                        Throw New Global.System.Data.StrongTypingException("The value for column 'TotPoolTV' in table 'sp_GetACPoolDetails' is DBNull.", e)
                    End Try
                End Get
                Set
                    Me(Me.tablesp_GetACPoolDetails.TotPoolTVColumn) = value
                End Set
            End Property
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Property PoolRatio() As Double
                Get
                    Try 
                        ' PoolRatio and PoolPrice are read as Double, while the pool amounts above
                        ' are Decimal. Mixed arithmetic between them needs an explicit conversion,
                        ' and it loses Decimal precision when done in Double.
                        Return CType(Me(Me.tablesp_GetACPoolDetails.PoolRatioColumn),Double)
                    Catch e As Global.System.InvalidCastException
                        Throw New Global.System.Data.StrongTypingException("The value for column 'PoolRatio' in table 'sp_GetACPoolDetails' is DBNull.", e)
                    End Try
                End Get
                Set
                    Me(Me.tablesp_GetACPoolDetails.PoolRatioColumn) = value
                End Set
            End Property
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Property PoolPrice() As Double
                Get
                    Try 
                        ' PoolPrice has the same DBNull guard as PoolRatio. Writing any Double
                        ' through the setter replaces a null, so the next read succeeds.
                        Return CType(Me(Me.tablesp_GetACPoolDetails.PoolPriceColumn),Double)
                    Catch e As Global.System.InvalidCastException
                        Throw New Global.System.Data.StrongTypingException("The value for column 'PoolPrice' in table 'sp_GetACPoolDetails' is DBNull.", e)
                    End Try
                End Get
                Set
                    Me(Me.tablesp_GetACPoolDetails.PoolPriceColumn) = value
                End Set
            End Property
            
        End Class
        
    End Class
    
End Namespace
