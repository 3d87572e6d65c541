' Exposes each column of one row of the pvLorvoVexPositionMstHstGetDCIHoldingForMaturity table as
' a typed property, reading and writing through the DataRow indexer keyed by column objects taken
' from the row's table reference. Each getter converts the stored Object to the property type with
' CType. Some getters wrap that conversion in a Try that turns a failed cast on DBNull into a
' StrongTypingException naming the column and table, while the others let the raw
' InvalidCastException escape. Each setter writes straight into the row, so normal DataRow change
' tracking and column events apply. The IsNull and SetNull pairs at the end let callers test for
' DBNull, or store it, on AccruedInterest, AmortAccreation and StockCurrency, and callers should
' check them before reading those properties.
Option Strict Off
Option Explicit On

Imports System
Imports System.Data
Imports System.Xml.Serialization


Namespace RS_JALVIVIK
Partial Public Class DsProGenBo
    Inherits DataSet
    
    Partial Public Class pvLorvoVexPositionMstHstGetDCIHoldingForMaturityRow
        Inherits DataRow
        
        ''' <summary>
        ''' The debugger steps over these members instead of into them. The row reads a column by
        ''' its DataColumn object rather than by name, so no name lookup happens per access and a
        ''' renamed column keeps working as long as the table's column property is updated.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property AccruedInterest() As Decimal
            Get
                ' The Try covers only the cast, so a stored DBNull, which cannot become a Decimal,
                ' is the case it is there for.
                Try 
                    ' When the cell holds a boxed Decimal such as 12.50, CType unboxes it
                    ' unchanged. When it holds DBNull, the cast throws InvalidCastException, and
                    ' the Catch below handles it.
                    Return CType(Me(Me.tablepvLorvoVexPositionMstHstGetDCIHoldingForMaturity.AccruedInterestColumn),Decimal)
                Catch e As InvalidCastException
                    ' Rethrows as StrongTypingException with the original cast failure as its
                    ' inner exception. Callers therefore see one exception type naming the column
                    ' and table instead of a bare cast error. Calling IsAccruedInterestNull first
                    ' avoids the exception altogether.
                    Throw New StrongTypingException("The value for column 'AccruedInterest' in table 'pvLorvoVexPositionMstHstGetDCIHoldingFor"& _ 
                            "Maturity' is DBNull.", e)
                End Try
            End Get
            Set
                ' Writing a value marks an attached, unchanged row as Modified and raises the
                ' table's ColumnChanging and ColumnChanged events. Clearing the column takes
                ' SetAccruedInterestNull, because a Decimal value cannot carry DBNull.
                Me(Me.tablepvLorvoVexPositionMstHstGetDCIHoldingForMaturity.AccruedInterestColumn) = value
            End Set
        End Property
        
        ''' <summary>
        ''' No Try wraps this getter. A DBNull in this column therefore surfaces as a plain
        ''' InvalidCastException rather than a StrongTypingException.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property DRAccruedInt() As String
            Get
                ' CType to String fails on DBNull, so callers must know the column holds a value
                ' before reading it.
                Return CType(Me(Me.tablepvLorvoVexPositionMstHstGetDCIHoldingForMaturity.DRAccruedIntColumn),String)
            End Get
            Set
                Me(Me.tablepvLorvoVexPositionMstHstGetDCIHoldingForMaturity.DRAccruedIntColumn) = value
            End Set
        End Property
        
        ''' <summary>
        ''' Same pattern as DRAccruedInt, reading its own column. Reading DBNull throws
        ''' InvalidCastException from the cast, with no column name in the message.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property CRAccruedInt() As String
            Get
                Return CType(Me(Me.tablepvLorvoVexPositionMstHstGetDCIHoldingForMaturity.CRAccruedIntColumn),String)
            End Get
            Set
                Me(Me.tablepvLorvoVexPositionMstHstGetDCIHoldingForMaturity.CRAccruedIntColumn) = value
            End Set
        End Property
        
        ''' <summary>
        ''' Follows the AccruedInterest pattern: the cast failure on DBNull becomes a
        ''' StrongTypingException, and IsAmortAccreationNull and SetAmortAccreationNull below give
        ''' the matching null test and clear.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property AmortAccreation() As Decimal
            Get
                ' The Catch only covers the cast on the next line. Any other exception from the
                ' indexer passes through unchanged.
                Try 
                    Return CType(Me(Me.tablepvLorvoVexPositionMstHstGetDCIHoldingForMaturity.AmortAccreationColumn),Decimal)
                Catch e As InvalidCastException
                    ' The message text is assembled from two string literals joined by the line
                    ' continuation. Editing it means keeping both halves so the table name stays
                    ' whole.
                    Throw New StrongTypingException("The value for column 'AmortAccreation' in table 'pvLorvoVexPositionMstHstGetDCIHoldingFor"& _ 
                            "Maturity' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablepvLorvoVexPositionMstHstGetDCIHoldingForMaturity.AmortAccreationColumn) = value
            End Set
        End Property
        
        ''' <summary>
        ''' Unwrapped String getter. A DBNull cell throws InvalidCastException straight to the
        ''' caller.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property DRAmortAccre() As String
            Get
                Return CType(Me(Me.tablepvLorvoVexPositionMstHstGetDCIHoldingForMaturity.DRAmortAccreColumn),String)
            End Get
            Set
                Me(Me.tablepvLorvoVexPositionMstHstGetDCIHoldingForMaturity.DRAmortAccreColumn) = value
            End Set
        End Property
        
        ''' <summary>
        ''' Unwrapped String getter on its own column. It behaves exactly like DRAmortAccre when the
        ''' cell is DBNull.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property CRAmortAccre() As String
            Get
                Return CType(Me(Me.tablepvLorvoVexPositionMstHstGetDCIHoldingForMaturity.CRAmortAccreColumn),String)
            End Get
            Set
                Me(Me.tablepvLorvoVexPositionMstHstGetDCIHoldingForMaturity.CRAmortAccreColumn) = value
            End Set
        End Property
        
        ''' <summary>
        ''' Decimal getter without the Try used by AccruedInterest. A DBNull here reaches the caller
        ''' as InvalidCastException, with nothing naming the column.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property Diminution() As Decimal
            Get
                ' A boxed Decimal such as 1500.25 unboxes unchanged. A boxed value of another
                ' numeric type is converted by CType under Option Strict Off.
                Return CType(Me(Me.tablepvLorvoVexPositionMstHstGetDCIHoldingForMaturity.DiminutionColumn),Decimal)
            End Get
            Set
                Me(Me.tablepvLorvoVexPositionMstHstGetDCIHoldingForMaturity.DiminutionColumn) = value
            End Set
        End Property
        
        ''' <summary>
        ''' String accessor for its own column. DBNull is not caught, so callers needing a null
        ''' check must compare the indexer value with DBNull themselves.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property DRDiminution() As String
            Get
                Return CType(Me(Me.tablepvLorvoVexPositionMstHstGetDCIHoldingForMaturity.DRDiminutionColumn),String)
            End Get
            Set
                Me(Me.tablepvLorvoVexPositionMstHstGetDCIHoldingForMaturity.DRDiminutionColumn) = value
            End Set
        End Property
        
        ''' <summary>
        ''' Identical in shape to DRDiminution, reading and writing its own column.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property CRDiminution() As String
            Get
                Return CType(Me(Me.tablepvLorvoVexPositionMstHstGetDCIHoldingForMaturity.CRDiminutionColumn),String)
            End Get
            Set
                Me(Me.tablepvLorvoVexPositionMstHstGetDCIHoldingForMaturity.CRDiminutionColumn) = value
            End Set
        End Property
        
        ''' <summary>
        ''' String accessor for qBankAccNo. Reading a DBNull cell throws InvalidCastException.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property qBankAccNo() As String
            Get
                Return CType(Me(Me.tablepvLorvoVexPositionMstHstGetDCIHoldingForMaturity.qBankAccNoColumn),String)
            End Get
            Set
                Me(Me.tablepvLorvoVexPositionMstHstGetDCIHoldingForMaturity.qBankAccNoColumn) = value
            End Set
        End Property
        
        ''' <summary>
        ''' The getter narrows to Short, whose range is -32768 to 32767.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property qIntSector() As Short
            Get
                ' If the cell holds a boxed Integer, CType narrows it: 12 becomes 12, but 40000
                ' lies outside Short's range and raises OverflowException. DBNull raises
                ' InvalidCastException.
                Return CType(Me(Me.tablepvLorvoVexPositionMstHstGetDCIHoldingForMaturity.qIntSectorColumn),Short)
            End Get
            Set
                Me(Me.tablepvLorvoVexPositionMstHstGetDCIHoldingForMaturity.qIntSectorColumn) = value
            End Set
        End Property
        
        ''' <summary>
        ''' Double accessor for qRank, with no handling of DBNull.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property qRank() As Double
            Get
                ' A boxed Double such as 3.5 comes back unchanged. Under Option Strict Off, a
                ' boxed Integer 3 would come back as 3.0.
                Return CType(Me(Me.tablepvLorvoVexPositionMstHstGetDCIHoldingForMaturity.qRankColumn),Double)
            End Get
            Set
                Me(Me.tablepvLorvoVexPositionMstHstGetDCIHoldingForMaturity.qRankColumn) = value
            End Set
        End Property
        
        ''' <summary>
        ''' String accessor for Board. DBNull is not translated to an empty string; the cast throws
        ''' instead.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property Board() As String
            Get
                Return CType(Me(Me.tablepvLorvoVexPositionMstHstGetDCIHoldingForMaturity.BoardColumn),String)
            End Get
            Set
                Me(Me.tablepvLorvoVexPositionMstHstGetDCIHoldingForMaturity.BoardColumn) = value
            End Set
        End Property
        
        ''' <summary>
        ''' Integer accessor for CloseCycle. The setter stores the boxed Integer as given.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property CloseCycle() As Integer
            Get
                ' A boxed Long above Integer.MaxValue, 2147483647, would raise OverflowException
                ' in this CType. DBNull raises InvalidCastException.
                Return CType(Me(Me.tablepvLorvoVexPositionMstHstGetDCIHoldingForMaturity.CloseCycleColumn),Integer)
            End Get
            Set
                Me(Me.tablepvLorvoVexPositionMstHstGetDCIHoldingForMaturity.CloseCycleColumn) = value
            End Set
        End Property
        
        ''' <summary>
        ''' Date accessor for LCD. Because Date is a value type, an empty cell cannot be
        ''' represented, and reading one throws.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property LCD() As Date
            Get
                ' CType from DBNull to Date throws InvalidCastException, so a caller must check
                ' the cell for DBNull before reading.
                Return CType(Me(Me.tablepvLorvoVexPositionMstHstGetDCIHoldingForMaturity.LCDColumn),Date)
            End Get
            Set
                Me(Me.tablepvLorvoVexPositionMstHstGetDCIHoldingForMaturity.LCDColumn) = value
            End Set
        End Property
        
        ''' <summary>
        ''' Date accessor for NCD, following the same pattern and DBNull behaviour as LCD.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property NCD() As Date
            Get
                Return CType(Me(Me.tablepvLorvoVexPositionMstHstGetDCIHoldingForMaturity.NCDColumn),Date)
            End Get
            Set
                Me(Me.tablepvLorvoVexPositionMstHstGetDCIHoldingForMaturity.NCDColumn) = value
            End Set
        End Property
        
        ''' <summary>
        ''' Double accessor for BndCalc_c. Reading and writing go directly through the row indexer.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property BndCalc_c() As Double
            Get
                Return CType(Me(Me.tablepvLorvoVexPositionMstHstGetDCIHoldingForMaturity.BndCalc_cColumn),Double)
            End Get
            Set
                Me(Me.tablepvLorvoVexPositionMstHstGetDCIHoldingForMaturity.BndCalc_cColumn) = value
            End Set
        End Property
        
        ''' <summary>
        ''' Decimal accessor for ExFaceValue without the DBNull translation.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property ExFaceValue() As Decimal
            Get
                Return CType(Me(Me.tablepvLorvoVexPositionMstHstGetDCIHoldingForMaturity.ExFaceValueColumn),Decimal)
            End Get
            Set
                Me(Me.tablepvLorvoVexPositionMstHstGetDCIHoldingForMaturity.ExFaceValueColumn) = value
            End Set
        End Property
        
        ''' <summary>
        ''' Decimal accessor for ExPreAcq. An unconvertible cell raises InvalidCastException from
        ''' the cast.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property ExPreAcq() As Decimal
            Get
                Return CType(Me(Me.tablepvLorvoVexPositionMstHstGetDCIHoldingForMaturity.ExPreAcqColumn),Decimal)
            End Get
            Set
                Me(Me.tablepvLorvoVexPositionMstHstGetDCIHoldingForMaturity.ExPreAcqColumn) = value
            End Set
        End Property
        
        ''' <summary>
        ''' Decimal accessor for ExPreAcqSC, shaped like ExPreAcq.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property ExPreAcqSC() As Decimal
            Get
                Return CType(Me(Me.tablepvLorvoVexPositionMstHstGetDCIHoldingForMaturity.ExPreAcqSCColumn),Decimal)
            End Get
            Set
                Me(Me.tablepvLorvoVexPositionMstHstGetDCIHoldingForMaturity.ExPreAcqSCColumn) = value
            End Set
        End Property
        
        ''' <summary>
        ''' Decimal accessor for PreAcqSC, shaped like ExPreAcqSC.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property PreAcqSC() As Decimal
            Get
                Return CType(Me(Me.tablepvLorvoVexPositionMstHstGetDCIHoldingForMaturity.PreAcqSCColumn),Decimal)
            End Get
            Set
                Me(Me.tablepvLorvoVexPositionMstHstGetDCIHoldingForMaturity.PreAcqSCColumn) = value
            End Set
        End Property
        
        ''' <summary>
        ''' Decimal accessor for TestValue. A DBNull cell reaches the caller as
        ''' InvalidCastException.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property TestValue() As Decimal
            Get
                Return CType(Me(Me.tablepvLorvoVexPositionMstHstGetDCIHoldingForMaturity.TestValueColumn),Decimal)
            End Get
            Set
                Me(Me.tablepvLorvoVexPositionMstHstGetDCIHoldingForMaturity.TestValueColumn) = value
            End Set
        End Property
        
        ''' <summary>
        ''' String accessor for vaHedgeTagKey. The setter stores whatever String it is given,
        ''' including Nothing.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property vaHedgeTagKey() As String
            Get
                Return CType(Me(Me.tablepvLorvoVexPositionMstHstGetDCIHoldingForMaturity.vaHedgeTagKeyColumn),String)
            End Get
            Set
                Me(Me.tablepvLorvoVexPositionMstHstGetDCIHoldingForMaturity.vaHedgeTagKeyColumn) = value
            End Set
        End Property
        
        ''' <summary>
        ''' Integer accessor for iMultiEvtFlag. Nothing here restricts the values stored.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property iMultiEvtFlag() As Integer
            Get
                Return CType(Me(Me.tablepvLorvoVexPositionMstHstGetDCIHoldingForMaturity.iMultiEvtFlagColumn),Integer)
            End Get
            Set
                Me(Me.tablepvLorvoVexPositionMstHstGetDCIHoldingForMaturity.iMultiEvtFlagColumn) = value
            End Set
        End Property
        
        ''' <summary>
        ''' Double accessor for fPriceMultiple, with no DBNull handling.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property fPriceMultiple() As Double
            Get
                Return CType(Me(Me.tablepvLorvoVexPositionMstHstGetDCIHoldingForMaturity.fPriceMultipleColumn),Double)
            End Get
            Set
                Me(Me.tablepvLorvoVexPositionMstHstGetDCIHoldingForMaturity.fPriceMultipleColumn) = value
            End Set
        End Property
        
        ''' <summary>
        ''' Double accessor for fRefPrice, shaped like fPriceMultiple.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property fRefPrice() As Double
            Get
                Return CType(Me(Me.tablepvLorvoVexPositionMstHstGetDCIHoldingForMaturity.fRefPriceColumn),Double)
            End Get
            Set
                Me(Me.tablepvLorvoVexPositionMstHstGetDCIHoldingForMaturity.fRefPriceColumn) = value
            End Set
        End Property
        
        ''' <summary>
        ''' Short accessor for iDelta. As with qIntSector, a boxed wider integer outside -32768 to
        ''' 32767 raises OverflowException in the getter.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property iDelta() As Short
            Get
                Return CType(Me(Me.tablepvLorvoVexPositionMstHstGetDCIHoldingForMaturity.iDeltaColumn),Short)
            End Get
            Set
                Me(Me.tablepvLorvoVexPositionMstHstGetDCIHoldingForMaturity.iDeltaColumn) = value
            End Set
        End Property
        
        ''' <summary>
        ''' Integer accessor for ValFlag. Reading a DBNull cell throws.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property ValFlag() As Integer
            Get
                Return CType(Me(Me.tablepvLorvoVexPositionMstHstGetDCIHoldingForMaturity.ValFlagColumn),Integer)
            End Get
            Set
                Me(Me.tablepvLorvoVexPositionMstHstGetDCIHoldingForMaturity.ValFlagColumn) = value
            End Set
        End Property
        
        ''' <summary>
        ''' Double accessor for Duration, with no DBNull handling.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property Duration() As Double
            Get
                Return CType(Me(Me.tablepvLorvoVexPositionMstHstGetDCIHoldingForMaturity.DurationColumn),Double)
            End Get
            Set
                Me(Me.tablepvLorvoVexPositionMstHstGetDCIHoldingForMaturity.DurationColumn) = value
            End Set
        End Property
        
        ''' <summary>
        ''' Decimal accessor for MaturityProfit. A DBNull cell raises InvalidCastException.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property MaturityProfit() As Decimal
            Get
                Return CType(Me(Me.tablepvLorvoVexPositionMstHstGetDCIHoldingForMaturity.MaturityProfitColumn),Decimal)
            End Get
            Set
                Me(Me.tablepvLorvoVexPositionMstHstGetDCIHoldingForMaturity.MaturityProfitColumn) = value
            End Set
        End Property
        
        ''' <summary>
        ''' From here to SecondPrincipal, every getter wraps its cast in a Try, so a DBNull cell
        ''' yields a StrongTypingException naming the column.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property StockCurrency() As String
            Get
                ' Without this Try, a DBNull cell would surface as a bare InvalidCastException
                ' from VB's String conversion.
                Try 
                    Return CType(Me(Me.tablepvLorvoVexPositionMstHstGetDCIHoldingForMaturity.StockCurrencyColumn),String)
                Catch e As InvalidCastException
                    ' Only StockCurrency among these wrapped String columns gets an IsNull and
                    ' SetNull pair below. Test it with IsStockCurrencyNull before reading to avoid
                    ' this exception.
                    Throw New StrongTypingException("The value for column 'StockCurrency' in table 'pvLorvoVexPositionMstHstGetDCIHoldingForMa"& _ 
                            "turity' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablepvLorvoVexPositionMstHstGetDCIHoldingForMaturity.StockCurrencyColumn) = value
            End Set
        End Property
        
        ''' <summary>
        ''' String accessor for qCPCode using the StrongTypingException wrapping.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property qCPCode() As String
            Get
                Try 
                    ' A String value stored in the cell is returned as stored. DBNull falls
                    ' through to the Catch.
                    Return CType(Me(Me.tablepvLorvoVexPositionMstHstGetDCIHoldingForMaturity.qCPCodeColumn),String)
                Catch e As InvalidCastException
                    Throw New StrongTypingException("The value for column 'qCPCode' in table 'pvLorvoVexPositionMstHstGetDCIHoldingForMaturity"& _ 
                            "' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablepvLorvoVexPositionMstHstGetDCIHoldingForMaturity.qCPCodeColumn) = value
            End Set
        End Property
        
        ''' <summary>
        ''' String accessor for qCurrencyPair. DBNull is reported with the column and table named.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property qCurrencyPair() As String
            Get
                Try 
                    Return CType(Me(Me.tablepvLorvoVexPositionMstHstGetDCIHoldingForMaturity.qCurrencyPairColumn),String)
                Catch e As InvalidCastException
                    Throw New StrongTypingException("The value for column 'qCurrencyPair' in table 'pvLorvoVexPositionMstHstGetDCIHoldingForMa"& _ 
                            "turity' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablepvLorvoVexPositionMstHstGetDCIHoldingForMaturity.qCurrencyPairColumn) = value
            End Set
        End Property
        
        ''' <summary>
        ''' String accessor for qDerType, shaped like qCurrencyPair.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property qDerType() As String
            Get
                Try 
                    Return CType(Me(Me.tablepvLorvoVexPositionMstHstGetDCIHoldingForMaturity.qDerTypeColumn),String)
                Catch e As InvalidCastException
                    Throw New StrongTypingException("The value for column 'qDerType' in table 'pvLorvoVexPositionMstHstGetDCIHoldingForMaturity"& _ 
                            "' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablepvLorvoVexPositionMstHstGetDCIHoldingForMaturity.qDerTypeColumn) = value
            End Set
        End Property
        
        ''' <summary>
        ''' String accessor for UnderlyingAsset using the same Try and Catch wrapping.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property UnderlyingAsset() As String
            Get
                Try 
                    Return CType(Me(Me.tablepvLorvoVexPositionMstHstGetDCIHoldingForMaturity.UnderlyingAssetColumn),String)
                Catch e As InvalidCastException
                    Throw New StrongTypingException("The value for column 'UnderlyingAsset' in table 'pvLorvoVexPositionMstHstGetDCIHoldingForM"& _ 
                            "aturity' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablepvLorvoVexPositionMstHstGetDCIHoldingForMaturity.UnderlyingAssetColumn) = value
            End Set
        End Property
        
        ''' <summary>
        ''' Integer getter with the StrongTypingException wrapping.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property DayCountBasis() As Integer
            Get
                ' The Catch only handles InvalidCastException. A boxed Long beyond Integer's range
                ' instead raises OverflowException, which passes through untranslated.
                Try 
                    Return CType(Me(Me.tablepvLorvoVexPositionMstHstGetDCIHoldingForMaturity.DayCountBasisColumn),Integer)
                Catch e As InvalidCastException
                    Throw New StrongTypingException("The value for column 'DayCountBasis' in table 'pvLorvoVexPositionMstHstGetDCIHoldingForMat"& _ 
                            "urity' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablepvLorvoVexPositionMstHstGetDCIHoldingForMaturity.DayCountBasisColumn) = value
            End Set
        End Property
        
        ''' <summary>
        ''' String accessor for ValCode, using the same wrapping.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property ValCode() As String
            Get
                Try 
                    Return CType(Me(Me.tablepvLorvoVexPositionMstHstGetDCIHoldingForMaturity.ValCodeColumn),String)
                Catch e As InvalidCastException
                    Throw New StrongTypingException("The value for column 'ValCode' in table 'pvLorvoVexPositionMstHstGetDCIHoldingForMaturity"& _ 
                            "' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablepvLorvoVexPositionMstHstGetDCIHoldingForMaturity.ValCodeColumn) = value
            End Set
        End Property
        
        ''' <summary>
        ''' String accessor for qCurrencyCode, using the same wrapping.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property qCurrencyCode() As String
            Get
                Try 
                    Return CType(Me(Me.tablepvLorvoVexPositionMstHstGetDCIHoldingForMaturity.qCurrencyCodeColumn),String)
                Catch e As InvalidCastException
                    Throw New StrongTypingException("The value for column 'qCurrencyCode' in table 'pvLorvoVexPositionMstHstGetDCIHoldingForMat"& _ 
                            "urity' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablepvLorvoVexPositionMstHstGetDCIHoldingForMaturity.qCurrencyCodeColumn) = value
            End Set
        End Property
        
        ''' <summary>
        ''' String accessor for qFloatCurrency, using the same wrapping.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property qFloatCurrency() As String
            Get
                Try 
                    Return CType(Me(Me.tablepvLorvoVexPositionMstHstGetDCIHoldingForMaturity.qFloatCurrencyColumn),String)
                Catch e As InvalidCastException
                    Throw New StrongTypingException("The value for column 'qFloatCurrency' in table 'pvLorvoVexPositionMstHstGetDCIHoldingForMa"& _ 
                            "turity' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablepvLorvoVexPositionMstHstGetDCIHoldingForMaturity.qFloatCurrencyColumn) = value
            End Set
        End Property
        
        ''' <summary>
        ''' Double getter with the wrapping. A boxed Double such as 0.05 is returned unchanged.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property CapValue() As Double
            Get
                ' Only the cast sits inside the Try, so the exception raised depends solely on
                ' what the cell holds.
                Try 
                    Return CType(Me(Me.tablepvLorvoVexPositionMstHstGetDCIHoldingForMaturity.CapValueColumn),Double)
                Catch e As InvalidCastException
                    Throw New StrongTypingException("The value for column 'CapValue' in table 'pvLorvoVexPositionMstHstGetDCIHoldingForMaturity"& _ 
                            "' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablepvLorvoVexPositionMstHstGetDCIHoldingForMaturity.CapValueColumn) = value
            End Set
        End Property
        
        ''' <summary>
        ''' Decimal getter with the wrapping; it is the last typed property in the row class.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property SecondPrincipal() As Decimal
            Get
                Try 
                    ' A boxed Decimal such as 250000 unboxes unchanged. DBNull moves to the Catch
                    ' and is rethrown as StrongTypingException.
                    Return CType(Me(Me.tablepvLorvoVexPositionMstHstGetDCIHoldingForMaturity.SecondPrincipalColumn),Decimal)
                Catch e As InvalidCastException
                    Throw New StrongTypingException("The value for column 'SecondPrincipal' in table 'pvLorvoVexPositionMstHstGetDCIHoldingForM"& _ 
                            "aturity' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablepvLorvoVexPositionMstHstGetDCIHoldingForMaturity.SecondPrincipalColumn) = value
            End Set
        End Property
        
        ''' <summary>
        ''' Lets callers test for DBNull before reading AccruedInterest, whose getter would
        ''' otherwise throw StrongTypingException.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function IsAccruedInterestNull() As Boolean
            ' DataRow.IsNull returns True only for DBNull in the current version of the cell. Any
            ' stored Decimal, including 0, gives False.
            Return Me.IsNull(Me.tablepvLorvoVexPositionMstHstGetDCIHoldingForMaturity.AccruedInterestColumn)
        End Function
        
        ''' <summary>
        ''' Clears AccruedInterest, which the Decimal setter cannot do because a Decimal cannot hold
        ''' DBNull.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub SetAccruedInterestNull()
            ' Storing DBNull counts as a change, so an attached, unchanged row becomes Modified,
            ' and a later read through AccruedInterest throws until a value is written again.
            Me(Me.tablepvLorvoVexPositionMstHstGetDCIHoldingForMaturity.AccruedInterestColumn) = System.Convert.DBNull
        End Sub
        
        ''' <summary>
        ''' Null test for AmortAccreation. A True result means reading AmortAccreation would throw
        ''' StrongTypingException.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function IsAmortAccreationNull() As Boolean
            ' Checks the cell through its DataColumn object, matching how the AmortAccreation
            ' property reads it.
            Return Me.IsNull(Me.tablepvLorvoVexPositionMstHstGetDCIHoldingForMaturity.AmortAccreationColumn)
        End Function
        
        ''' <summary>
        ''' Puts DBNull into AmortAccreation, the only way these accessors can empty that Decimal
        ''' column.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub SetAmortAccreationNull()
            Me(Me.tablepvLorvoVexPositionMstHstGetDCIHoldingForMaturity.AmortAccreationColumn) = System.Convert.DBNull
        End Sub
        
        ''' <summary>
        ''' Null test for StockCurrency. An empty string stored in the cell is not DBNull, so it
        ''' returns False.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function IsStockCurrencyNull() As Boolean
            ' The result reflects the cell's current value, including an edit the row has not yet
            ' accepted.
            Return Me.IsNull(Me.tablepvLorvoVexPositionMstHstGetDCIHoldingForMaturity.StockCurrencyColumn)
        End Function
        
        ''' <summary>
        ''' Clears StockCurrency to DBNull. Setting the String property to Nothing is a separate
        ''' path from this one.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub SetStockCurrencyNull()
            ' After this, IsStockCurrencyNull returns True and reading StockCurrency throws
            ' StrongTypingException until a value is written.
            Me(Me.tablepvLorvoVexPositionMstHstGetDCIHoldingForMaturity.StockCurrencyColumn) = System.Convert.DBNull
        End Sub
        
    End Class
    
End Class
End Namespace
