Option Strict Off
Option Explicit On

Imports System
Imports System.Data

Namespace RS_CALSAVORateRef
Partial Public Class dsCALSAVORateRef
    Inherits DataSet
    
    Partial Public Class spGenIndexByIndexBasketDefRow
        Inherits DataRow
        
        <DebuggerNonUserCodeAttribute(),  _
         CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property ErrFlag() As Integer
            Get
                ' A DBNull cell cannot be converted to Integer, so this cast throws
                ' InvalidCastException. Call IsErrFlagNull first when the column may be empty.
                Try 
                    Return CType(Me(Me.tablespGenIndexByIndexBasketDef.ErrFlagColumn),Integer)
                Catch e As InvalidCastException
                    ' Rethrows the cast failure as StrongTypingException naming the column and
                    ' table, with the original kept as the inner exception. Other exception types
                    ' pass through unwrapped.
                    Throw New StrongTypingException("The value for column 'ErrFlag' in table 'spGenIndexByIndexBasketDef' is DBNull.", e)
                End Try
            End Get
            Set
                ' Writes through the DataRow indexer, so the column's type conversion and
                ' constraints apply, and an Unchanged row is marked Modified.
                Me(Me.tablespGenIndexByIndexBasketDef.ErrFlagColumn) = value
            End Set
        End Property
        
        <DebuggerNonUserCodeAttribute(),  _
         CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function IsErrFlagNull() As Boolean
            ' Tests for DBNull without calling the throwing getter. This is the only way to probe
            ' ErrFlag without risking an exception.
            Return Me.IsNull(Me.tablespGenIndexByIndexBasketDef.ErrFlagColumn)
        End Function
        
        <DebuggerNonUserCodeAttribute(),  _
         CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub SetErrFlagNull()
            ' An Integer property cannot carry null, so clearing the cell needs this separate
            ' call. Afterwards IsErrFlagNull returns True and the ErrFlag getter throws.
            Me(Me.tablespGenIndexByIndexBasketDef.ErrFlagColumn) = System.Convert.DBNull
        End Sub
    End Class
    
    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    Public Class pLorvoVexIndexTrnGetLastUploadDateRow
        Inherits DataRow
        
        Private tablepLorvoVexIndexTrnGetLastUploadDate As pLorvoVexIndexTrnGetLastUploadDateDataTable
        
        ''' <summary>
        ''' Friend, so only code in this assembly can construct these rows. The owning typed table
        ''' supplies the DataRowBuilder when it creates a row.
        ''' </summary>
        <DebuggerNonUserCodeAttribute(),  _
         CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Friend Sub New(ByVal rb As DataRowBuilder)
            ' The builder ties the row to its table, and Me.Table is read only after this base
            ' call.
            MyBase.New(rb)
            ' The cast fails for any table that is not pLorvoVexIndexTrnGetLastUploadDateDataTable,
            ' so this row type cannot live in a plain DataTable.
            Me.tablepLorvoVexIndexTrnGetLastUploadDate = CType(Me.Table,pLorvoVexIndexTrnGetLastUploadDateDataTable)
        End Sub
        
        ''' <summary>
        ''' ValueDate may hold DBNull. Reading it while null raises StrongTypingException, unlike
        ''' qIndexBenchmark below, which has no such guard.
        ''' </summary>
        <DebuggerNonUserCodeAttribute(),  _
         CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property ValueDate() As Date
            Get
                Try 
                    Return CType(Me(Me.tablepLorvoVexIndexTrnGetLastUploadDate.ValueDateColumn),Date)
                Catch e As InvalidCastException
                    ' The message literal is split only for line length; the concatenation
                    ' produces one continuous string.
                    Throw New StrongTypingException("The value for column 'ValueDate' in table 'pLorvoVexIndexTrnGetLastUploadDate' is DBNu"& _ 
                            "ll.", e)
                End Try
            End Get
            Set
                Me(Me.tablepLorvoVexIndexTrnGetLastUploadDate.ValueDateColumn) = value
            End Set
        End Property
        
        <DebuggerNonUserCodeAttribute(),  _
         CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property qIndexBenchmark() As String
            Get
                ' There is no null guard here and no IsqIndexBenchmarkNull helper. A DBNull cell
                ' reaches the caller as a bare InvalidCastException, not StrongTypingException.
                Return CType(Me(Me.tablepLorvoVexIndexTrnGetLastUploadDate.qIndexBenchmarkColumn),String)
            End Get
            Set
                Me(Me.tablepLorvoVexIndexTrnGetLastUploadDate.qIndexBenchmarkColumn) = value
            End Set
        End Property
        
        <DebuggerNonUserCodeAttribute(),  _
         CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function IsValueDateNull() As Boolean
            ' Check this before reading ValueDate, because the getter throws on DBNull.
            Return Me.IsNull(Me.tablepLorvoVexIndexTrnGetLastUploadDate.ValueDateColumn)
        End Function
        
        <DebuggerNonUserCodeAttribute(),  _
         CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub SetValueDateNull()
            ' Date is a value type, so the ValueDate setter cannot express null. DBNull.Value is
            ' written directly instead.
            Me(Me.tablepLorvoVexIndexTrnGetLastUploadDate.ValueDateColumn) = System.Convert.DBNull
        End Sub
    End Class
    
    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    Public Class spGetPivotBenchmarkDataRow
        Inherits DataRow
        
        Private tablespGetPivotBenchmarkData As spGetPivotBenchmarkDataDataTable
        
        ''' <summary>
        ''' This row class defines no typed column properties, so its columns are read through the
        ''' base DataRow indexer by name or by DataColumn.
        ''' </summary>
        <DebuggerNonUserCodeAttribute(),  _
         CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Friend Sub New(ByVal rb As DataRowBuilder)
            MyBase.New(rb)
            Me.tablespGetPivotBenchmarkData = CType(Me.Table,spGetPivotBenchmarkDataDataTable)
        End Sub
        
    End Class
    
    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    Public Class aaDORDAVIOCurrencyRateCalsavoRow
        Inherits DataRow
        
        ''' <summary>
        ''' None of this row's getters catch the cast failure. A DBNull in any column surfaces as
        ''' InvalidCastException rather than StrongTypingException.
        ''' </summary>
        Private tableaaDORDAVIOCurrencyRateCalsavo As aaDORDAVIOCurrencyRateCalsavoDataTable
        
        <DebuggerNonUserCodeAttribute(),  _
         CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Friend Sub New(ByVal rb As DataRowBuilder)
            MyBase.New(rb)
            Me.tableaaDORDAVIOCurrencyRateCalsavo = CType(Me.Table,aaDORDAVIOCurrencyRateCalsavoDataTable)
        End Sub
        
        <DebuggerNonUserCodeAttribute(),  _
         CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property CurrencyDate() As Date
            Get
                ' CurrencyDate and KeyInDate come back as Date values. No null check or clear
                ' helper exists for them in this row, so they cannot be set to null through it.
                Return CType(Me(Me.tableaaDORDAVIOCurrencyRateCalsavo.CurrencyDateColumn),Date)
            End Get
            Set
                Me(Me.tableaaDORDAVIOCurrencyRateCalsavo.CurrencyDateColumn) = value
            End Set
        End Property
        
        <DebuggerNonUserCodeAttribute(),  _
         CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property qCommodityCurrID() As String
            Get
                Return CType(Me(Me.tableaaDORDAVIOCurrencyRateCalsavo.qCommodityCurrIDColumn),String)
            End Get
            Set
                Me(Me.tableaaDORDAVIOCurrencyRateCalsavo.qCommodityCurrIDColumn) = value
            End Set
        End Property
        
        <DebuggerNonUserCodeAttribute(),  _
         CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property qPriceCurrID() As String
            Get
                Return CType(Me(Me.tableaaDORDAVIOCurrencyRateCalsavo.qPriceCurrIDColumn),String)
            End Get
            Set
                Me(Me.tableaaDORDAVIOCurrencyRateCalsavo.qPriceCurrIDColumn) = value
            End Set
        End Property
        
        ''' <summary>
        ''' Option Strict is Off, so assigning an Integer to this Short property compiles as an
        ''' implicit narrowing. A value outside -32768 to 32767, such as 40000, throws
        ''' OverflowException at run time.
        ''' </summary>
        <DebuggerNonUserCodeAttribute(),  _
         CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property FXSource() As Short
            Get
                Return CType(Me(Me.tableaaDORDAVIOCurrencyRateCalsavo.FXSourceColumn),Short)
            End Get
            Set
                Me(Me.tableaaDORDAVIOCurrencyRateCalsavo.FXSourceColumn) = value
            End Set
        End Property
        
        <DebuggerNonUserCodeAttribute(),  _
         CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property BuyRate() As Double
            Get
                ' BuyRate and SellRate are returned exactly as stored, with no check between them.
                ' As Doubles they are binary floating point, so a value like 0.1 is not held
                ' exactly; compare rates with a tolerance rather than with =.
                Return CType(Me(Me.tableaaDORDAVIOCurrencyRateCalsavo.BuyRateColumn),Double)
            End Get
            Set
                Me(Me.tableaaDORDAVIOCurrencyRateCalsavo.BuyRateColumn) = value
            End Set
        End Property
        
        <DebuggerNonUserCodeAttribute(),  _
         CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property SellRate() As Double
            Get
                Return CType(Me(Me.tableaaDORDAVIOCurrencyRateCalsavo.SellRateColumn),Double)
            End Get
            Set
                Me(Me.tableaaDORDAVIOCurrencyRateCalsavo.SellRateColumn) = value
            End Set
        End Property
        
        ''' <summary>
        ''' Short, like FXSource, so the same run-time overflow rule applies to values assigned from
        ''' wider integer types.
        ''' </summary>
        <DebuggerNonUserCodeAttribute(),  _
         CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property CalcType() As Short
            Get
                Return CType(Me(Me.tableaaDORDAVIOCurrencyRateCalsavo.CalcTypeColumn),Short)
            End Get
            Set
                Me(Me.tableaaDORDAVIOCurrencyRateCalsavo.CalcTypeColumn) = value
            End Set
        End Property
        
        <DebuggerNonUserCodeAttribute(),  _
         CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property KeyInDate() As Date
            Get
                Return CType(Me(Me.tableaaDORDAVIOCurrencyRateCalsavo.KeyInDateColumn),Date)
            End Get
            Set
                Me(Me.tableaaDORDAVIOCurrencyRateCalsavo.KeyInDateColumn) = value
            End Set
        End Property
        
        <DebuggerNonUserCodeAttribute(),  _
         CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property KeyInBy() As String
            Get
                Return CType(Me(Me.tableaaDORDAVIOCurrencyRateCalsavo.KeyInByColumn),String)
            End Get
            Set
                Me(Me.tableaaDORDAVIOCurrencyRateCalsavo.KeyInByColumn) = value
            End Set
        End Property
    End Class
    
    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    Public Class LorvoVexIndexBasketDefCalsavoRow
        Inherits DataRow
        
        ''' <summary>
        ''' As with the currency rate row, every getter here casts without a guard. DBNull in any
        ''' column surfaces as InvalidCastException.
        ''' </summary>
        Private tableLorvoVexIndexBasketDefCalsavo As LorvoVexIndexBasketDefCalsavoDataTable
        
        <DebuggerNonUserCodeAttribute(),  _
         CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Friend Sub New(ByVal rb As DataRowBuilder)
            MyBase.New(rb)
            Me.tableLorvoVexIndexBasketDefCalsavo = CType(Me.Table,LorvoVexIndexBasketDefCalsavoDataTable)
        End Sub
        
        <DebuggerNonUserCodeAttribute(),  _
         CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property ValueDate() As Date
            Get
                Return CType(Me(Me.tableLorvoVexIndexBasketDefCalsavo.ValueDateColumn),Date)
            End Get
            Set
                Me(Me.tableLorvoVexIndexBasketDefCalsavo.ValueDateColumn) = value
            End Set
        End Property
        
        <DebuggerNonUserCodeAttribute(),  _
         CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property qIndexBenchmark() As String
            Get
                Return CType(Me(Me.tableLorvoVexIndexBasketDefCalsavo.qIndexBenchmarkColumn),String)
            End Get
            Set
                Me(Me.tableLorvoVexIndexBasketDefCalsavo.qIndexBenchmarkColumn) = value
            End Set
        End Property
        
        <DebuggerNonUserCodeAttribute(),  _
         CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property qStockCode() As String
            Get
                Return CType(Me(Me.tableLorvoVexIndexBasketDefCalsavo.qStockCodeColumn),String)
            End Get
            Set
                Me(Me.tableLorvoVexIndexBasketDefCalsavo.qStockCodeColumn) = value
            End Set
        End Property
        
        <DebuggerNonUserCodeAttribute(),  _
         CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property Weight() As Double
            Get
                ' Weight is read as a Double with no range check. The row does not relate one
                ' stock's weight to the others in the same basket, so any total across a basket
                ' must be checked by the caller.
                Return CType(Me(Me.tableLorvoVexIndexBasketDefCalsavo.WeightColumn),Double)
            End Get
            Set
                Me(Me.tableLorvoVexIndexBasketDefCalsavo.WeightColumn) = value
            End Set
        End Property
        
        <DebuggerNonUserCodeAttribute(),  _
         CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property qKLSESector() As Short
            Get
                ' Short column. Assigning an Integer outside the Short range throws
                ' OverflowException at run time under Option Strict Off.
                Return CType(Me(Me.tableLorvoVexIndexBasketDefCalsavo.qKLSESectorColumn),Short)
            End Get
            Set
                Me(Me.tableLorvoVexIndexBasketDefCalsavo.qKLSESectorColumn) = value
            End Set
        End Property
        
        <DebuggerNonUserCodeAttribute(),  _
         CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property qIntSector() As Short
            Get
                Return CType(Me(Me.tableLorvoVexIndexBasketDefCalsavo.qIntSectorColumn),Short)
            End Get
            Set
                Me(Me.tableLorvoVexIndexBasketDefCalsavo.qIntSectorColumn) = value
            End Set
        End Property
        
        <DebuggerNonUserCodeAttribute(),  _
         CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property KeyInDate() As Date
            Get
                Return CType(Me(Me.tableLorvoVexIndexBasketDefCalsavo.KeyInDateColumn),Date)
            End Get
            Set
                Me(Me.tableLorvoVexIndexBasketDefCalsavo.KeyInDateColumn) = value
            End Set
        End Property
        
        <DebuggerNonUserCodeAttribute(),  _
         CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property KeyInBy() As String
            Get
                Return CType(Me(Me.tableLorvoVexIndexBasketDefCalsavo.KeyInByColumn),String)
            End Get
            Set
                Me(Me.tableLorvoVexIndexBasketDefCalsavo.KeyInByColumn) = value
            End Set
        End Property
    End Class
    
    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    Partial Public Class TmpNorrotorXenosCoreRow
        Inherits DataRow
        
        <DebuggerNonUserCodeAttribute(),  _
         CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Friend Sub New(ByVal rb As DataRowBuilder)
            MyBase.New(rb)
            ' Same owner-table cache as the other rows. The cast fails if the row is attached to a
            ' table of any other type.
            Me.tableTmpNorrotorXenosCore = CType(Me.Table,TmpNorrotorXenosCoreDataTable)
        End Sub
        
        <DebuggerNonUserCodeAttribute(),  _
         CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property ReferenceNo() As String
            Get
                Try 
                    ' In Visual Basic, converting DBNull to String also throws
                    ' InvalidCastException. String columns therefore take the same
                    ' StrongTypingException path as value-type columns.
                    Return CType(Me(Me.tableTmpNorrotorXenosCore.ReferenceNoColumn),String)
                Catch e As InvalidCastException
                    Throw New StrongTypingException("The value for column 'ReferenceNo' in table 'TmpNorrotorXenosCore' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTmpNorrotorXenosCore.ReferenceNoColumn) = value
            End Set
        End Property
        
        <DebuggerNonUserCodeAttribute(),  _
         CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property BaseDate() As String
            Get
                Try 
                    ' BaseDate is text, not Date, and nothing checks its format when it is set.
                    ' Ordering or comparing these values compares characters: "10" sorts before
                    ' "9".
                    Return CType(Me(Me.tableTmpNorrotorXenosCore.BaseDateColumn),String)
                Catch e As InvalidCastException
                    Throw New StrongTypingException("The value for column 'BaseDate' in table 'TmpNorrotorXenosCore' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTmpNorrotorXenosCore.BaseDateColumn) = value
            End Set
        End Property
        
        <DebuggerNonUserCodeAttribute(),  _
         CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property FundCode() As String
            Get
                Try 
                    ' FundCode, FundAccountNo and the other identifiers are compared as exact
                    ' text. Differences in case or surrounding spaces make two values distinct.
                    Return CType(Me(Me.tableTmpNorrotorXenosCore.FundCodeColumn),String)
                Catch e As InvalidCastException
                    Throw New StrongTypingException("The value for column 'FundCode' in table 'TmpNorrotorXenosCore' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTmpNorrotorXenosCore.FundCodeColumn) = value
            End Set
        End Property
        
        <DebuggerNonUserCodeAttribute(),  _
         CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property FundAccountNo() As String
            Get
                Try 
                    Return CType(Me(Me.tableTmpNorrotorXenosCore.FundAccountNoColumn),String)
                Catch e As InvalidCastException
                    Throw New StrongTypingException("The value for column 'FundAccountNo' in table 'TmpNorrotorXenosCore' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTmpNorrotorXenosCore.FundAccountNoColumn) = value
            End Set
        End Property
        
        <DebuggerNonUserCodeAttribute(),  _
         CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property FundAccountName() As String
            Get
                Try 
                    Return CType(Me(Me.tableTmpNorrotorXenosCore.FundAccountNameColumn),String)
                Catch e As InvalidCastException
                    Throw New StrongTypingException("The value for column 'FundAccountName' in table 'TmpNorrotorXenosCore' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTmpNorrotorXenosCore.FundAccountNameColumn) = value
            End Set
        End Property
        
        <DebuggerNonUserCodeAttribute(),  _
         CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property SecurityID() As String
            Get
                Try 
                    Return CType(Me(Me.tableTmpNorrotorXenosCore.SecurityIDColumn),String)
                Catch e As InvalidCastException
                    Throw New StrongTypingException("The value for column 'SecurityID' in table 'TmpNorrotorXenosCore' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTmpNorrotorXenosCore.SecurityIDColumn) = value
            End Set
        End Property
        
        <DebuggerNonUserCodeAttribute(),  _
         CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property SecurityName() As String
            Get
                Try 
                    Return CType(Me(Me.tableTmpNorrotorXenosCore.SecurityNameColumn),String)
                Catch e As InvalidCastException
                    Throw New StrongTypingException("The value for column 'SecurityName' in table 'TmpNorrotorXenosCore' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTmpNorrotorXenosCore.SecurityNameColumn) = value
            End Set
        End Property
        
        <DebuggerNonUserCodeAttribute(),  _
         CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property AlternativeSecurityCode() As String
            Get
                Try 
                    Return CType(Me(Me.tableTmpNorrotorXenosCore.AlternativeSecurityCodeColumn),String)
                Catch e As InvalidCastException
                    Throw New StrongTypingException("The value for column 'AlternativeSecurityCode' in table 'TmpNorrotorXenosCore' is DBN"& _ 
                            "ull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTmpNorrotorXenosCore.AlternativeSecurityCodeColumn) = value
            End Set
        End Property
        
        <DebuggerNonUserCodeAttribute(),  _
         CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property Currency() As String
            Get
                Try 
                    Return CType(Me(Me.tableTmpNorrotorXenosCore.CurrencyColumn),String)
                Catch e As InvalidCastException
                    Throw New StrongTypingException("The value for column 'Currency' in table 'TmpNorrotorXenosCore' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTmpNorrotorXenosCore.CurrencyColumn) = value
            End Set
        End Property
        
        <DebuggerNonUserCodeAttribute(),  _
         CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property UnrealizedPL() As String
            Get
                Try 
                    ' UnrealizedPL, TradingPL and the amount columns below are stored as strings.
                    ' Parse them with an explicit culture, because "1,234.50" reads as a different
                    ' number, or fails, under a locale that uses a comma as the decimal separator.
                    Return CType(Me(Me.tableTmpNorrotorXenosCore.UnrealizedPLColumn),String)
                Catch e As InvalidCastException
                    Throw New StrongTypingException("The value for column 'UnrealizedPL' in table 'TmpNorrotorXenosCore' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTmpNorrotorXenosCore.UnrealizedPLColumn) = value
            End Set
        End Property
        
        <DebuggerNonUserCodeAttribute(),  _
         CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property TradingPL() As String
            Get
                Try 
                    Return CType(Me(Me.tableTmpNorrotorXenosCore.TradingPLColumn),String)
                Catch e As InvalidCastException
                    Throw New StrongTypingException("The value for column 'TradingPL' in table 'TmpNorrotorXenosCore' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTmpNorrotorXenosCore.TradingPLColumn) = value
            End Set
        End Property
        
        <DebuggerNonUserCodeAttribute(),  _
         CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property Quantity() As String
            Get
                Try 
                    ' An empty string in Quantity is not DBNull. IsNull returns False for it, the
                    ' getter returns "", and numeric parsing of that value then fails.
                    Return CType(Me(Me.tableTmpNorrotorXenosCore.QuantityColumn),String)
                Catch e As InvalidCastException
                    Throw New StrongTypingException("The value for column 'Quantity' in table 'TmpNorrotorXenosCore' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTmpNorrotorXenosCore.QuantityColumn) = value
            End Set
        End Property
        
        <DebuggerNonUserCodeAttribute(),  _
         CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property BookValue() As String
            Get
                Try 
                    ' BookValue, Cost, MarketValue and MarketPrice are held as independent
                    ' strings. The row keeps no arithmetic link between them, such as quantity
                    ' times price equalling market value.
                    Return CType(Me(Me.tableTmpNorrotorXenosCore.BookValueColumn),String)
                Catch e As InvalidCastException
                    Throw New StrongTypingException("The value for column 'BookValue' in table 'TmpNorrotorXenosCore' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTmpNorrotorXenosCore.BookValueColumn) = value
            End Set
        End Property
        
        <DebuggerNonUserCodeAttribute(),  _
         CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property Cost() As String
            Get
                Try 
                    Return CType(Me(Me.tableTmpNorrotorXenosCore.CostColumn),String)
                Catch e As InvalidCastException
                    Throw New StrongTypingException("The value for column 'Cost' in table 'TmpNorrotorXenosCore' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTmpNorrotorXenosCore.CostColumn) = value
            End Set
        End Property
        
        <DebuggerNonUserCodeAttribute(),  _
         CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property MarketValue() As String
            Get
                Try 
                    Return CType(Me(Me.tableTmpNorrotorXenosCore.MarketValueColumn),String)
                Catch e As InvalidCastException
                    Throw New StrongTypingException("The value for column 'MarketValue' in table 'TmpNorrotorXenosCore' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTmpNorrotorXenosCore.MarketValueColumn) = value
            End Set
        End Property
        
        <DebuggerNonUserCodeAttribute(),  _
         CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property MarketPrice() As String
            Get
                Try 
                    Return CType(Me(Me.tableTmpNorrotorXenosCore.MarketPriceColumn),String)
                Catch e As InvalidCastException
                    Throw New StrongTypingException("The value for column 'MarketPrice' in table 'TmpNorrotorXenosCore' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTmpNorrotorXenosCore.MarketPriceColumn) = value
            End Set
        End Property
        
        <DebuggerNonUserCodeAttribute(),  _
         CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property PriceType() As String
            Get
                Try 
                    ' PriceType and DataSource are free text with the same DBNull rule as the
                    ' other columns of this row. No set of allowed values is enforced here.
                    Return CType(Me(Me.tableTmpNorrotorXenosCore.PriceTypeColumn),String)
                Catch e As InvalidCastException
                    Throw New StrongTypingException("The value for column 'PriceType' in table 'TmpNorrotorXenosCore' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTmpNorrotorXenosCore.PriceTypeColumn) = value
            End Set
        End Property
        
        <DebuggerNonUserCodeAttribute(),  _
         CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property DataSource() As String
            Get
                Try 
                    Return CType(Me(Me.tableTmpNorrotorXenosCore.DataSourceColumn),String)
                Catch e As InvalidCastException
                    Throw New StrongTypingException("The value for column 'DataSource' in table 'TmpNorrotorXenosCore' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTmpNorrotorXenosCore.DataSourceColumn) = value
            End Set
        End Property
    End Class
    
End Class
End Namespace
