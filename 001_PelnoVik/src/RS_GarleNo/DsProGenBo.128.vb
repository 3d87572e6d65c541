' Gives typed, per-column access to the rows of two DataTables in this DataSet. Each property
' reads or writes one cell by taking the column object from the row's cached typed table and
' converting the boxed cell value with CType. Two getter styles appear. Properties without
' Try/Catch let a DBNull cell raise a bare InvalidCastException. Guarded properties rethrow it as
' a StrongTypingException that names the column, and they come paired with IsXNull/SetXNull
' helpers, so callers should test IsXNull before reading. The second row class's constructor must
' run before any accessor, because it stores the typed table reference that every accessor goes
' through.
Option Strict Off
Option Explicit On

Namespace RS_GarleNo
Partial Public Class DsProGenBo
    Inherits Global.System.Data.DataSet
    
    Partial Public Class pvLorvoVexPositionMstHstGetFWDHoldingForMaturityRow
        Inherits Global.System.Data.DataRow
        
        ''' <summary>
        ''' Integer column read with no null guard. A DBNull in this cell reaches the caller as
        ''' InvalidCastException, and no IsCloseCycleNull helper exists, so callers rely on the
        ''' query always filling it.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property CloseCycle() As Integer
            Get
                ' CType from Object uses the Visual Basic runtime conversion rather than a plain
                ' unbox. A boxed Short 3 comes back as Integer 3, and a stored string "7" would
                ' come back as 7; only DBNull or an unconvertible value fails.
                Return CType(Me(Me.tablepvLorvoVexPositionMstHstGetFWDHoldingForMaturity.CloseCycleColumn),Integer)
            End Get
            Set
                ' Writing through the DataRow indexer runs the table's type check and its
                ' ColumnChanging/ColumnChanged events. A value the column cannot hold, or a write
                ' on a read-only column, throws here rather than when the data is saved.
                Me(Me.tablepvLorvoVexPositionMstHstGetFWDHoldingForMaturity.CloseCycleColumn) = value
            End Set
        End Property
        
        ''' <summary>
        ''' Date column with the same unguarded read as CloseCycle, so a null cell throws during the
        ''' read instead of returning a default date.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property LCD() As Date
            Get
                ' A boxed DateTime converts unchanged; a DBNull cell raises InvalidCastException
                ' directly.
                Return CType(Me(Me.tablepvLorvoVexPositionMstHstGetFWDHoldingForMaturity.LCDColumn),Date)
            End Get
            Set
                Me(Me.tablepvLorvoVexPositionMstHstGetFWDHoldingForMaturity.LCDColumn) = value
            End Set
        End Property
        
        ''' <summary>
        ''' Second Date column in this row, read and written exactly like LCD; neither date has a
        ''' null helper.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property NCD() As Date
            Get
                Return CType(Me(Me.tablepvLorvoVexPositionMstHstGetFWDHoldingForMaturity.NCDColumn),Date)
            End Get
            Set
                Me(Me.tablepvLorvoVexPositionMstHstGetFWDHoldingForMaturity.NCDColumn) = value
            End Set
        End Property
        
        ''' <summary>
        ''' Double column. Values pass through binary floating point, so a stored 0.1 reads back as
        ''' the nearest Double, not an exact tenth.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property BndCalc_c() As Double
            Get
                ' If the cell held a boxed Decimal, CType would widen it to Double, keeping only
                ' about 15 to 17 significant digits.
                Return CType(Me(Me.tablepvLorvoVexPositionMstHstGetFWDHoldingForMaturity.BndCalc_cColumn),Double)
            End Get
            Set
                Me(Me.tablepvLorvoVexPositionMstHstGetFWDHoldingForMaturity.BndCalc_cColumn) = value
            End Set
        End Property
        
        ''' <summary>
        ''' Decimal column, so amounts keep exact base-10 digits; 100.10 written here reads back as
        ''' 100.10 with no rounding drift.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property ExFaceValue() As Decimal
            Get
                ' Unguarded Decimal read: DBNull raises InvalidCastException, and a boxed Double
                ' in the cell would be converted to Decimal by the runtime.
                Return CType(Me(Me.tablepvLorvoVexPositionMstHstGetFWDHoldingForMaturity.ExFaceValueColumn),Decimal)
            End Get
            Set
                Me(Me.tablepvLorvoVexPositionMstHstGetFWDHoldingForMaturity.ExFaceValueColumn) = value
            End Set
        End Property
        
        ''' <summary>
        ''' Decimal column following the ExFaceValue pattern: unguarded read, indexer write, no null
        ''' helper.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property ExPreAcq() As Decimal
            Get
                Return CType(Me(Me.tablepvLorvoVexPositionMstHstGetFWDHoldingForMaturity.ExPreAcqColumn),Decimal)
            End Get
            Set
                Me(Me.tablepvLorvoVexPositionMstHstGetFWDHoldingForMaturity.ExPreAcqColumn) = value
            End Set
        End Property
        
        ''' <summary>
        ''' Decimal column. Together with ExPreAcq and PreAcqSC it is read the same way, so all of
        ''' these cells must be non-null before a read.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property ExPreAcqSC() As Decimal
            Get
                Return CType(Me(Me.tablepvLorvoVexPositionMstHstGetFWDHoldingForMaturity.ExPreAcqSCColumn),Decimal)
            End Get
            Set
                Me(Me.tablepvLorvoVexPositionMstHstGetFWDHoldingForMaturity.ExPreAcqSCColumn) = value
            End Set
        End Property
        
        ''' <summary>
        ''' Decimal column without the Ex prefix, handled identically to ExPreAcqSC.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property PreAcqSC() As Decimal
            Get
                Return CType(Me(Me.tablepvLorvoVexPositionMstHstGetFWDHoldingForMaturity.PreAcqSCColumn),Decimal)
            End Get
            Set
                Me(Me.tablepvLorvoVexPositionMstHstGetFWDHoldingForMaturity.PreAcqSCColumn) = value
            End Set
        End Property
        
        ''' <summary>
        ''' Decimal column with an unguarded read; callers reading it from a row whose cell is
        ''' DBNull get InvalidCastException.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property TestValue() As Decimal
            Get
                Return CType(Me(Me.tablepvLorvoVexPositionMstHstGetFWDHoldingForMaturity.TestValueColumn),Decimal)
            End Get
            Set
                Me(Me.tablepvLorvoVexPositionMstHstGetFWDHoldingForMaturity.TestValueColumn) = value
            End Set
        End Property
        
        ''' <summary>
        ''' String column read without a guard. Unlike StockCurrency further down, a DBNull here
        ''' yields InvalidCastException whose message does not name the column.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property vaHedgeTagKey() As String
            Get
                ' CType to String on a boxed string returns the same text; a DBNull cell causes
                ' the runtime conversion to throw.
                Return CType(Me(Me.tablepvLorvoVexPositionMstHstGetFWDHoldingForMaturity.vaHedgeTagKeyColumn),String)
            End Get
            Set
                Me(Me.tablepvLorvoVexPositionMstHstGetFWDHoldingForMaturity.vaHedgeTagKeyColumn) = value
            End Set
        End Property
        
        ''' <summary>
        ''' Integer column, unguarded. The runtime conversion lets a boxed Short or Byte in the cell
        ''' read back as an Integer.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property iMultiEvtFlag() As Integer
            Get
                ' A boxed Long such as 3000000000 in this cell would exceed Integer's range, and
                ' the conversion would throw OverflowException rather than truncate.
                Return CType(Me(Me.tablepvLorvoVexPositionMstHstGetFWDHoldingForMaturity.iMultiEvtFlagColumn),Integer)
            End Get
            Set
                Me(Me.tablepvLorvoVexPositionMstHstGetFWDHoldingForMaturity.iMultiEvtFlagColumn) = value
            End Set
        End Property
        
        ''' <summary>
        ''' Double column read and written like BndCalc_c.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property fPriceMultiple() As Double
            Get
                Return CType(Me(Me.tablepvLorvoVexPositionMstHstGetFWDHoldingForMaturity.fPriceMultipleColumn),Double)
            End Get
            Set
                Me(Me.tablepvLorvoVexPositionMstHstGetFWDHoldingForMaturity.fPriceMultipleColumn) = value
            End Set
        End Property
        
        ''' <summary>
        ''' Double column, unguarded; callers get InvalidCastException if the cell was left DBNull.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property fRefPrice() As Double
            Get
                Return CType(Me(Me.tablepvLorvoVexPositionMstHstGetFWDHoldingForMaturity.fRefPriceColumn),Double)
            End Get
            Set
                Me(Me.tablepvLorvoVexPositionMstHstGetFWDHoldingForMaturity.fRefPriceColumn) = value
            End Set
        End Property
        
        ''' <summary>
        ''' Short column, holding -32768 to 32767. Writes cannot overflow because the setter already
        ''' takes a Short.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property iDelta() As Short
            Get
                ' On read, a boxed Integer 40000 in the cell would fail the conversion with
                ' OverflowException, while 12 converts to Short 12.
                Return CType(Me(Me.tablepvLorvoVexPositionMstHstGetFWDHoldingForMaturity.iDeltaColumn),Short)
            End Get
            Set
                Me(Me.tablepvLorvoVexPositionMstHstGetFWDHoldingForMaturity.iDeltaColumn) = value
            End Set
        End Property
        
        ''' <summary>
        ''' Integer column with an unguarded getter, handled like iMultiEvtFlag.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property ValFlag() As Integer
            Get
                Return CType(Me(Me.tablepvLorvoVexPositionMstHstGetFWDHoldingForMaturity.ValFlagColumn),Integer)
            End Get
            Set
                Me(Me.tablepvLorvoVexPositionMstHstGetFWDHoldingForMaturity.ValFlagColumn) = value
            End Set
        End Property
        
        ''' <summary>
        ''' Double column, unguarded. Its value is whatever the loaded data holds; nothing here
        ''' computes it.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property Duration() As Double
            Get
                Return CType(Me(Me.tablepvLorvoVexPositionMstHstGetFWDHoldingForMaturity.DurationColumn),Double)
            End Get
            Set
                Me(Me.tablepvLorvoVexPositionMstHstGetFWDHoldingForMaturity.DurationColumn) = value
            End Set
        End Property
        
        ''' <summary>
        ''' Decimal column, unguarded, so a row with no value stored here cannot be read through
        ''' this property.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property MaturityProfit() As Decimal
            Get
                Return CType(Me(Me.tablepvLorvoVexPositionMstHstGetFWDHoldingForMaturity.MaturityProfitColumn),Decimal)
            End Get
            Set
                Me(Me.tablepvLorvoVexPositionMstHstGetFWDHoldingForMaturity.MaturityProfitColumn) = value
            End Set
        End Property
        
        ''' <summary>
        ''' First guarded accessor. Call IsStockCurrencyNull before reading, because a DBNull cell
        ''' makes the getter throw StrongTypingException instead of returning Nothing.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property StockCurrency() As String
            Get
                Try 
                    ' The cast sits inside Try so that the runtime's InvalidCastException can be
                    ' swapped for an exception that names the table and column.
                    Return CType(Me(Me.tablepvLorvoVexPositionMstHstGetFWDHoldingForMaturity.StockCurrencyColumn),String)
                Catch e As Global.System.InvalidCastException
                    ' The original InvalidCastException is passed as InnerException, so the
                    ' low-level conversion message is still available when diagnosing a failed
                    ' read.
                    Throw New Global.System.Data.StrongTypingException("The value for column 'StockCurrency' in table 'pvLorvoVexPositionMstHstGetFWDHoldingForMaturity' is DBNull.", e)
                End Try
            End Get
            Set
                ' Assigning any string replaces a previous DBNull; SetStockCurrencyNull is the
                ' paired way back to a null cell.
                Me(Me.tablepvLorvoVexPositionMstHstGetFWDHoldingForMaturity.StockCurrencyColumn) = value
            End Set
        End Property
        
        ''' <summary>
        ''' Guarded String column; check IsqCPCodeNull before reading to avoid
        ''' StrongTypingException.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property qCPCode() As String
            Get
                Try 
                    Return CType(Me(Me.tablepvLorvoVexPositionMstHstGetFWDHoldingForMaturity.qCPCodeColumn),String)
                Catch e As Global.System.InvalidCastException
                    ' The message literal is split with & _ only to fit the line; the joined text
                    ' names the full table.
                    Throw New Global.System.Data.StrongTypingException("The value for column 'qCPCode' in table 'pvLorvoVexPositionMstHstGetFWDHoldingForMaturi"& _ 
                            "ty' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablepvLorvoVexPositionMstHstGetFWDHoldingForMaturity.qCPCodeColumn) = value
            End Set
        End Property
        
        ''' <summary>
        ''' Guarded String column paired with IsqCurrencyPairNull and SetqCurrencyPairNull.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property qCurrencyPair() As String
            Get
                Try 
                    Return CType(Me(Me.tablepvLorvoVexPositionMstHstGetFWDHoldingForMaturity.qCurrencyPairColumn),String)
                Catch e As Global.System.InvalidCastException
                    ' Rethrown with the column and table named and the cast failure kept as inner
                    ' exception.
                    Throw New Global.System.Data.StrongTypingException("The value for column 'qCurrencyPair' in table 'pvLorvoVexPositionMstHstGetFWDHoldingFor"& _ 
                            "Maturity' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablepvLorvoVexPositionMstHstGetFWDHoldingForMaturity.qCurrencyPairColumn) = value
            End Set
        End Property
        
        ''' <summary>
        ''' Guarded String column; a null cell is detected with IsqDerTypeNull rather than by
        ''' comparing the getter's result.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property qDerType() As String
            Get
                Try 
                    Return CType(Me(Me.tablepvLorvoVexPositionMstHstGetFWDHoldingForMaturity.qDerTypeColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'qDerType' in table 'pvLorvoVexPositionMstHstGetFWDHoldingForMatur"& _ 
                            "ity' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablepvLorvoVexPositionMstHstGetFWDHoldingForMaturity.qDerTypeColumn) = value
            End Set
        End Property
        
        ''' <summary>
        ''' Guarded Double column. Because Double cannot hold Nothing, IsFixingPriceNull is the only
        ''' way to tell an absent price from a stored 0.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property FixingPrice() As Double
            Get
                Try 
                    ' A DBNull cell fails here, and the Catch below turns that into
                    ' StrongTypingException.
                    Return CType(Me(Me.tablepvLorvoVexPositionMstHstGetFWDHoldingForMaturity.FixingPriceColumn),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'FixingPrice' in table 'pvLorvoVexPositionMstHstGetFWDHoldingForM"& _ 
                            "aturity' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablepvLorvoVexPositionMstHstGetFWDHoldingForMaturity.FixingPriceColumn) = value
            End Set
        End Property
        
        ''' <summary>
        ''' Guarded Short column. A missing method code must be tested with IsiCalcMethodNull, since
        ''' the property cannot return an empty Short.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property iCalcMethod() As Short
            Get
                Try 
                    ' A stored value outside the Short range would raise OverflowException, which
                    ' this Catch does not intercept; only InvalidCastException is converted.
                    Return CType(Me(Me.tablepvLorvoVexPositionMstHstGetFWDHoldingForMaturity.iCalcMethodColumn),Short)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'iCalcMethod' in table 'pvLorvoVexPositionMstHstGetFWDHoldingForM"& _ 
                            "aturity' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablepvLorvoVexPositionMstHstGetFWDHoldingForMaturity.iCalcMethodColumn) = value
            End Set
        End Property
        
        ''' <summary>
        ''' Guarded String column; pair reads with IsValCodeNull.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property ValCode() As String
            Get
                Try 
                    Return CType(Me(Me.tablepvLorvoVexPositionMstHstGetFWDHoldingForMaturity.ValCodeColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'ValCode' in table 'pvLorvoVexPositionMstHstGetFWDHoldingForMatur"& _ 
                            "ity' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablepvLorvoVexPositionMstHstGetFWDHoldingForMaturity.ValCodeColumn) = value
            End Set
        End Property
        
        ''' <summary>
        ''' Guarded String column; SetReferenceNoNull clears it back to DBNull.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property ReferenceNo() As String
            Get
                Try 
                    Return CType(Me(Me.tablepvLorvoVexPositionMstHstGetFWDHoldingForMaturity.ReferenceNoColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'ReferenceNo' in table 'pvLorvoVexPositionMstHstGetFWDHoldingFor"& _ 
                            "Maturity' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablepvLorvoVexPositionMstHstGetFWDHoldingForMaturity.ReferenceNoColumn) = value
            End Set
        End Property
        
        ''' <summary>
        ''' Guarded String column, the last of this row's nullable accessors.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property qVoucherID() As String
            Get
                Try 
                    Return CType(Me(Me.tablepvLorvoVexPositionMstHstGetFWDHoldingForMaturity.qVoucherIDColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'qVoucherID' in table 'pvLorvoVexPositionMstHstGetFWDHoldingForMa"& _ 
                            "turity' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablepvLorvoVexPositionMstHstGetFWDHoldingForMaturity.qVoucherIDColumn) = value
            End Set
        End Property
        
        ''' <summary>
        ''' DataRow.IsNull compares the cell with DBNull, so this works whatever type the column
        ''' holds and reads the cell without converting it.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function IsAccruedInterestNull() As Boolean
            ' Looks the column up through the cached typed table, as the property accessors do, so
            ' the lookup costs no name search.
            Return Me.IsNull(Me.tablepvLorvoVexPositionMstHstGetFWDHoldingForMaturity.AccruedInterestColumn)
        End Function
        
        ''' <summary>
        ''' Stores DBNull in the cell. The table may reject this if the column's AllowDBNull is
        ''' False.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub SetAccruedInterestNull()
            ' Convert.DBNull is the same singleton as DBNull.Value, so IsAccruedInterestNull
            ' returns True right after this call.
            Me(Me.tablepvLorvoVexPositionMstHstGetFWDHoldingForMaturity.AccruedInterestColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function IsAmortAccreationNull() As Boolean
            ' True when the cell holds DBNull; no value conversion is attempted.
            Return Me.IsNull(Me.tablepvLorvoVexPositionMstHstGetFWDHoldingForMaturity.AmortAccreationColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub SetAmortAccreationNull()
            ' Clears the cell to DBNull through the indexer, so column-change events fire as for
            ' any other write.
            Me(Me.tablepvLorvoVexPositionMstHstGetFWDHoldingForMaturity.AmortAccreationColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function IsStockCurrencyNull() As Boolean
            ' Test this before reading StockCurrency; when it is True, the getter would throw
            ' StrongTypingException.
            Return Me.IsNull(Me.tablepvLorvoVexPositionMstHstGetFWDHoldingForMaturity.StockCurrencyColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub SetStockCurrencyNull()
            ' After this call, StockCurrency's getter throws until a string is assigned again.
            Me(Me.tablepvLorvoVexPositionMstHstGetFWDHoldingForMaturity.StockCurrencyColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function IsqCPCodeNull() As Boolean
            ' Guard for qCPCode. True means the getter would fail.
            Return Me.IsNull(Me.tablepvLorvoVexPositionMstHstGetFWDHoldingForMaturity.qCPCodeColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub SetqCPCodeNull()
            ' Resets qCPCode to DBNull through the same indexer the setter uses.
            Me(Me.tablepvLorvoVexPositionMstHstGetFWDHoldingForMaturity.qCPCodeColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function IsqCurrencyPairNull() As Boolean
            ' Guard for qCurrencyPair, used before the property is read.
            Return Me.IsNull(Me.tablepvLorvoVexPositionMstHstGetFWDHoldingForMaturity.qCurrencyPairColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub SetqCurrencyPairNull()
            ' Marks qCurrencyPair as having no value.
            Me(Me.tablepvLorvoVexPositionMstHstGetFWDHoldingForMaturity.qCurrencyPairColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function IsqDerTypeNull() As Boolean
            ' Guard for qDerType; no conversion takes place, so it cannot throw a cast error.
            Return Me.IsNull(Me.tablepvLorvoVexPositionMstHstGetFWDHoldingForMaturity.qDerTypeColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub SetqDerTypeNull()
            ' Clears qDerType to DBNull.
            Me(Me.tablepvLorvoVexPositionMstHstGetFWDHoldingForMaturity.qDerTypeColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function IsFixingPriceNull() As Boolean
            ' Distinguishes a missing FixingPrice from a real 0.0, which the Double property alone
            ' cannot do.
            Return Me.IsNull(Me.tablepvLorvoVexPositionMstHstGetFWDHoldingForMaturity.FixingPriceColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub SetFixingPriceNull()
            ' After this, FixingPrice reads throw until a Double is assigned.
            Me(Me.tablepvLorvoVexPositionMstHstGetFWDHoldingForMaturity.FixingPriceColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function IsiCalcMethodNull() As Boolean
            ' Distinguishes a missing iCalcMethod from a stored 0.
            Return Me.IsNull(Me.tablepvLorvoVexPositionMstHstGetFWDHoldingForMaturity.iCalcMethodColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub SetiCalcMethodNull()
            ' Stores DBNull so iCalcMethod reads as absent.
            Me(Me.tablepvLorvoVexPositionMstHstGetFWDHoldingForMaturity.iCalcMethodColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function IsValCodeNull() As Boolean
            ' Guard for ValCode before the getter is used.
            Return Me.IsNull(Me.tablepvLorvoVexPositionMstHstGetFWDHoldingForMaturity.ValCodeColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub SetValCodeNull()
            ' Resets ValCode to DBNull.
            Me(Me.tablepvLorvoVexPositionMstHstGetFWDHoldingForMaturity.ValCodeColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function IsReferenceNoNull() As Boolean
            ' Guard for ReferenceNo before the getter is used.
            Return Me.IsNull(Me.tablepvLorvoVexPositionMstHstGetFWDHoldingForMaturity.ReferenceNoColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub SetReferenceNoNull()
            ' Resets ReferenceNo to DBNull.
            Me(Me.tablepvLorvoVexPositionMstHstGetFWDHoldingForMaturity.ReferenceNoColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function IsqVoucherIDNull() As Boolean
            ' Guard for qVoucherID; True means no voucher value is stored.
            Return Me.IsNull(Me.tablepvLorvoVexPositionMstHstGetFWDHoldingForMaturity.qVoucherIDColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub SetqVoucherIDNull()
            ' Resets qVoucherID to DBNull through the row indexer.
            Me(Me.tablepvLorvoVexPositionMstHstGetFWDHoldingForMaturity.qVoucherIDColumn) = Global.System.Convert.DBNull
        End Sub
    End Class
    
    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    Partial Public Class pvLorvoVexPositionMstHstSelectCurrentBondHoldingbyStockFundRow
        Inherits Global.System.Data.DataRow
        
        ''' <summary>
        ''' Friend, so only code in this assembly can build rows from a DataRowBuilder; callers
        ''' obtain rows through the table rather than by calling New.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            ' The base constructor binds the row to its table, which makes Me.Table usable on the
            ' next line.
            MyBase.New(rb)
            ' Caches the typed table so each accessor reaches its column objects directly. If
            ' Me.Table were some other table type, this CType would throw and no row would be
            ' created.
            Me.tablepvLorvoVexPositionMstHstSelectCurrentBondHoldingbyStockFund = CType(Me.Table,pvLorvoVexPositionMstHstSelectCurrentBondHoldingbyStockFundDataTable)
        End Sub
        
        ''' <summary>
        ''' Guarded Integer column. A DBNull cell makes the getter throw StrongTypingException, and
        ''' any other value converts through the VB runtime.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property qMasterFlag() As Integer
            Get
                Try 
                    ' The cached table reference set in the constructor supplies the column object
                    ' for this lookup.
                    Return CType(Me(Me.tablepvLorvoVexPositionMstHstSelectCurrentBondHoldingbyStockFund.qMasterFlagColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    ' Rethrows the cast failure under a message naming this table and column, with
                    ' the original exception kept inside.
                    Throw New Global.System.Data.StrongTypingException("The value for column 'qMasterFlag' in table 'pvLorvoVexPositionMstHstSelectCurrentBondHo"& _ 
                            "ldingbyStockFund' is DBNull.", e)
                End Try
            End Get
            Set
                ' Assigning through the indexer fires the table's column-change events and type
                ' checks for this row.
                Me(Me.tablepvLorvoVexPositionMstHstSelectCurrentBondHoldingbyStockFund.qMasterFlagColumn) = value
            End Set
        End Property
        
        ''' <summary>
        ''' Guarded Date column. A null history date surfaces as StrongTypingException, not as a
        ''' default Date.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property HistoryDate() As Date
            Get
                Try 
                    ' A boxed DateTime converts unchanged; a DBNull cell raises
                    ' InvalidCastException, which is caught below.
                    Return CType(Me(Me.tablepvLorvoVexPositionMstHstSelectCurrentBondHoldingbyStockFund.HistoryDateColumn),Date)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'HistoryDate' in table 'pvLorvoVexPositionMstHstSelectCurrentBondHo"& _ 
                            "ldingbyStockFund' is DBNull.", e)
                End Try
            End Get
            Set
                ' Stores the Date through the row indexer, replacing any DBNull in the cell.
                Me(Me.tablepvLorvoVexPositionMstHstSelectCurrentBondHoldingbyStockFund.HistoryDateColumn) = value
            End Set
        End Property
        
        ''' <summary>
        ''' Guarded String column. Reading a DBNull parcel id throws rather than returning Nothing.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property ParcelID() As String
            Get
                Try 
                    ' The cast may fail only for DBNull or a value the runtime cannot turn into
                    ' text; the Catch handles only the InvalidCastException case.
                    Return CType(Me(Me.tablepvLorvoVexPositionMstHstSelectCurrentBondHoldingbyStockFund.ParcelIDColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'ParcelID' in table 'pvLorvoVexPositionMstHstSelectCurrentBondHoldin"& _ 
                            "gbyStockFund' is DBNull.", e)
                End Try
            End Get
            Set
                ' Writes the parcel id through the row indexer like the other setters.
                Me(Me.tablepvLorvoVexPositionMstHstSelectCurrentBondHoldingbyStockFund.ParcelIDColumn) = value
            End Set
        End Property
        
    End Class
    
End Class
End Namespace
