' Strongly typed row classes for several result tables of the DsProGenBo DataSet, with one
' property per column that reads and writes this row's cells through the column objects held by
' the owning typed table. Each row keeps a reference to that table, cast once from Me.Table when
' the DataRowBuilder builds the row, and every accessor indexes the row with a column object and
' converts the boxed cell with CType. Some getters wrap the conversion in Try and turn the
' InvalidCastException that a DBNull cell causes into a StrongTypingException. Those columns also
' get Is...Null and Set...Null methods, so callers can test for DBNull or store it before reading.
' Getters without Try let a failed conversion reach the caller unchanged.
Option Strict Off
Option Explicit On

Namespace RS_OmgeoAdapter
    
    Partial Public Class DsProGenBo
        Inherits Global.System.Data.DataSet
        
        Partial Public Class pvLorvoVexPositionMstHstGetEqtImpairmentHoldingRow
            Inherits Global.System.Data.DataRow
            
            ''' <summary>
            ''' DebuggerNonUserCode makes the debugger step over this accessor, and GeneratedCode
            ''' marks it as produced by the typed-DataSet generator; every property, method and
            ''' constructor in this file carries both attributes. This property maps the
            ''' vaHedgeTagKey column of the owning table to a String.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Property vaHedgeTagKey() As String
                Get
                    ' Indexing by the DataColumn object rather than by column name skips a name
                    ' lookup. There is no Try here, so if the cell holds DBNull the
                    ' InvalidCastException from CType reaches the caller unwrapped, unlike the
                    ' guarded StockName getter further down.
                    Return CType(Me(Me.tablepvLorvoVexPositionMstHstGetEqtImpairmentHolding.vaHedgeTagKeyColumn),String)
                End Get
                Set
                    ' Writing through the DataRow indexer stores into the row's current version,
                    ' or into its proposed version while an edit opened with BeginEdit is pending.
                    ' It raises the table's ColumnChanging and ColumnChanged events, and the value
                    ' is converted to the column's DataType, with an ArgumentException when that
                    ' is not possible.
                    Me(Me.tablepvLorvoVexPositionMstHstGetEqtImpairmentHolding.vaHedgeTagKeyColumn) = value
                End Set
            End Property
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Property iMultiEvtFlag() As Integer
                Get
                    ' CType from Object uses the Visual Basic runtime conversion, so a boxed
                    ' Integer 3 comes back as 3. This getter does not guard against DBNull, so a
                    ' null cell throws InvalidCastException straight to the caller.
                    Return CType(Me(Me.tablepvLorvoVexPositionMstHstGetEqtImpairmentHolding.iMultiEvtFlagColumn),Integer)
                End Get
                Set
                    ' The Integer argument is boxed for the Object indexer; after storing 3,
                    ' reading iMultiEvtFlag returns 3 again.
                    Me(Me.tablepvLorvoVexPositionMstHstGetEqtImpairmentHolding.iMultiEvtFlagColumn) = value
                End Set
            End Property
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Property fPriceMultiple() As Double
                Get
                    ' The Double conversion returns the stored binary floating-point value
                    ' unchanged, so 1.5 reads back as 1.5. A value such as 0.1 is held only
                    ' approximately, so comparisons against it need a tolerance rather than =.
                    Return CType(Me(Me.tablepvLorvoVexPositionMstHstGetEqtImpairmentHolding.fPriceMultipleColumn),Double)
                End Get
                Set
                    Me(Me.tablepvLorvoVexPositionMstHstGetEqtImpairmentHolding.fPriceMultipleColumn) = value
                End Set
            End Property
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Property fRefPrice() As Double
                Get
                    ' Same unguarded Double pattern as fPriceMultiple: a DBNull fRefPrice cell
                    ' raises InvalidCastException instead of returning 0.
                    Return CType(Me(Me.tablepvLorvoVexPositionMstHstGetEqtImpairmentHolding.fRefPriceColumn),Double)
                End Get
                Set
                    Me(Me.tablepvLorvoVexPositionMstHstGetEqtImpairmentHolding.fRefPriceColumn) = value
                End Set
            End Property
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Property iDelta() As Short
                Get
                    ' CType to Short runs a checked conversion. A cell holding a boxed Int16 7
                    ' returns 7, and a wider numeric value outside -32768 to 32767 raises
                    ' OverflowException instead of wrapping around.
                    Return CType(Me(Me.tablepvLorvoVexPositionMstHstGetEqtImpairmentHolding.iDeltaColumn),Short)
                End Get
                Set
                    ' The Short parameter keeps callers inside the Int16 range at compile time;
                    ' the DataRow still converts the value to whatever DataType the iDelta column
                    ' declares.
                    Me(Me.tablepvLorvoVexPositionMstHstGetEqtImpairmentHolding.iDeltaColumn) = value
                End Set
            End Property
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Property ValFlag() As Integer
                Get
                    ' Returns the raw Integer with no interpretation or range check. Any meaning
                    ' attached to particular ValFlag values lies with the code that reads the
                    ' property.
                    Return CType(Me(Me.tablepvLorvoVexPositionMstHstGetEqtImpairmentHolding.ValFlagColumn),Integer)
                End Get
                Set
                    Me(Me.tablepvLorvoVexPositionMstHstGetEqtImpairmentHolding.ValFlagColumn) = value
                End Set
            End Property
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Property Duration() As Double
                Get
                    ' Another unguarded Double read; a missing Duration surfaces as an
                    ' InvalidCastException, not as zero or NaN.
                    Return CType(Me(Me.tablepvLorvoVexPositionMstHstGetEqtImpairmentHolding.DurationColumn),Double)
                End Get
                Set
                    Me(Me.tablepvLorvoVexPositionMstHstGetEqtImpairmentHolding.DurationColumn) = value
                End Set
            End Property
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Property MaturityProfit() As Decimal
                Get
                    ' Decimal keeps base-10 values exact, so a stored 1234.56 reads back as
                    ' exactly 1234.56, with none of the binary rounding the Double properties
                    ' above are subject to.
                    Return CType(Me(Me.tablepvLorvoVexPositionMstHstGetEqtImpairmentHolding.MaturityProfitColumn),Decimal)
                End Get
                Set
                    Me(Me.tablepvLorvoVexPositionMstHstGetEqtImpairmentHolding.MaturityProfitColumn) = value
                End Set
            End Property
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Property KeyInDate() As Date
                Get
                    ' The cell converts to a Visual Basic Date (System.DateTime). The getter
                    ' returns it as stored and does not shift or re-label its time zone.
                    Return CType(Me(Me.tablepvLorvoVexPositionMstHstGetEqtImpairmentHolding.KeyInDateColumn),Date)
                End Get
                Set
                    Me(Me.tablepvLorvoVexPositionMstHstGetEqtImpairmentHolding.KeyInDateColumn) = value
                End Set
            End Property
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Property KeyInBy() As String
                Get
                    ' KeyInBy is returned as stored; a DBNull cell is not mapped to Nothing but
                    ' fails the conversion.
                    Return CType(Me(Me.tablepvLorvoVexPositionMstHstGetEqtImpairmentHolding.KeyInByColumn),String)
                End Get
                Set
                    Me(Me.tablepvLorvoVexPositionMstHstGetEqtImpairmentHolding.KeyInByColumn) = value
                End Set
            End Property
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Property StockName() As String
                Get
                    ' Try wraps only the conversion. When the StockName cell holds DBNull, CType
                    ' throws InvalidCastException, and the Catch below rethrows it as
                    ' StrongTypingException with the original as InnerException, so the caller
                    ' learns which column and table held the null.
                    Try 
                        Return CType(Me(Me.tablepvLorvoVexPositionMstHstGetEqtImpairmentHolding.StockNameColumn),String)
                    Catch e As Global.System.InvalidCastException
                        ' The message is two string literals joined with & across a line
                        ' continuation; joined, they spell the table name without a break.
                        Throw New Global.System.Data.StrongTypingException("The value for column 'StockName' in table 'pvLorvoVexPositionMstHstGetEqtImpairmentHo"& _ 
                                "lding' is DBNull.", e)
                    End Try
                End Get
                Set
                    ' Any non-Nothing String makes the cell non-null, so IsStockNameNull then
                    ' returns False. SetStockNameNull is the way to store DBNull back.
                    Me(Me.tablepvLorvoVexPositionMstHstGetEqtImpairmentHolding.StockNameColumn) = value
                End Set
            End Property
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Property StockCurrency() As String
                Get
                    Try 
                        ' Same guard as StockName: a DBNull StockCurrency cell becomes a
                        ' StrongTypingException that names the StockCurrency column.
                        Return CType(Me(Me.tablepvLorvoVexPositionMstHstGetEqtImpairmentHolding.StockCurrencyColumn),String)
                    Catch e As Global.System.InvalidCastException
                        Throw New Global.System.Data.StrongTypingException("The value for column 'StockCurrency' in table 'pvLorvoVexPositionMstHstGetEqtImpair"& _ 
                                "mentHolding' is DBNull.", e)
                    End Try
                End Get
                Set
                    ' Writing here replaces DBNull as well as any earlier string, and fires the
                    ' same column-change events as the other setters.
                    Me(Me.tablepvLorvoVexPositionMstHstGetEqtImpairmentHolding.StockCurrencyColumn) = value
                End Set
            End Property
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Function IsStockNameNull() As Boolean
                ' DataRow.IsNull returns True only when the cell holds DBNull. Calling it first
                ' avoids the exception in the StockName getter. After SetStockNameNull it returns
                ' True; after StockName = "ABC" it returns False and the getter returns "ABC".
                Return Me.IsNull(Me.tablepvLorvoVexPositionMstHstGetEqtImpairmentHolding.StockNameColumn)
            End Function
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Sub SetStockNameNull()
                ' Convert.DBNull is DBNull.Value. Storing it goes through the indexer, so it
                ' counts as a normal column change in events and row versions.
                Me(Me.tablepvLorvoVexPositionMstHstGetEqtImpairmentHolding.StockNameColumn) = Global.System.Convert.DBNull
            End Sub
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Function IsStockCurrencyNull() As Boolean
                ' Pairs with the StockCurrency getter: True means reading StockCurrency would
                ' throw StrongTypingException.
                Return Me.IsNull(Me.tablepvLorvoVexPositionMstHstGetEqtImpairmentHolding.StockCurrencyColumn)
            End Function
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Sub SetStockCurrencyNull()
                ' After this call IsStockCurrencyNull returns True until a string is assigned
                ' again.
                Me(Me.tablepvLorvoVexPositionMstHstGetEqtImpairmentHolding.StockCurrencyColumn) = Global.System.Convert.DBNull
            End Sub
        End Class
        
        '''<summary>
        '''Represents strongly named DataRow class.
        '''</summary>
        Public Class pLorvoVexPositionTranSettMasterDetailSelectRow
            Inherits Global.System.Data.DataRow
            
            ''' <summary>
            ''' Typed reference to the owning table, set once in the constructor so that each
            ''' property reaches its column objects without recasting Me.Table on every access.
            ''' </summary>
            Private tablepLorvoVexPositionTranSettMasterDetailSelect As pLorvoVexPositionTranSettMasterDetailSelectDataTable
            
            ''' <summary>
            ''' Friend keeps code outside this assembly from building rows directly; rows come from
            ''' the table, which supplies the DataRowBuilder that ties the row to it.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
                ' MyBase.New has to run first because it attaches the row to its table; only after
                ' that does Me.Table return the table that the next line casts.
                MyBase.New(rb)
                ' Me.Table is the table the DataRowBuilder was made for. The cast throws
                ' InvalidCastException unless that table is a
                ' pLorvoVexPositionTranSettMasterDetailSelectDataTable, so rows of this class work
                ' only inside that table.
                Me.tablepLorvoVexPositionTranSettMasterDetailSelect = CType(Me.Table,pLorvoVexPositionTranSettMasterDetailSelectDataTable)
            End Sub
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Property qEventTrxID() As String
                Get
                    ' None of the getters in this class is wrapped in Try, so a DBNull in any of
                    ' its columns surfaces as a plain InvalidCastException from CType.
                    Return CType(Me(Me.tablepLorvoVexPositionTranSettMasterDetailSelect.qEventTrxIDColumn),String)
                End Get
                Set
                    ' Assigning a new qEventTrxID changes only this cell in this row. Any other
                    ' row that holds the same value is not affected by this setter.
                    Me(Me.tablepLorvoVexPositionTranSettMasterDetailSelect.qEventTrxIDColumn) = value
                End Set
            End Property
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Property qTrnCode() As String
                Get
                    ' qTrnCode is returned as stored, with no trimming or case change.
                    Return CType(Me(Me.tablepLorvoVexPositionTranSettMasterDetailSelect.qTrnCodeColumn),String)
                End Get
                Set
                    Me(Me.tablepLorvoVexPositionTranSettMasterDetailSelect.qTrnCodeColumn) = value
                End Set
            End Property
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Property qFundCode() As String
                Get
                    ' qFundCode is read the same way as in the settlement row class below, but
                    ' through this class's own table and column objects, so a row of one class
                    ' cannot be read with the other's properties.
                    Return CType(Me(Me.tablepLorvoVexPositionTranSettMasterDetailSelect.qFundCodeColumn),String)
                End Get
                Set
                    Me(Me.tablepLorvoVexPositionTranSettMasterDetailSelect.qFundCodeColumn) = value
                End Set
            End Property
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Property qStockCode() As String
                Get
                    ' Unguarded String read of qStockCode; the value is whatever the table was
                    ' filled with.
                    Return CType(Me(Me.tablepLorvoVexPositionTranSettMasterDetailSelect.qStockCodeColumn),String)
                End Get
                Set
                    Me(Me.tablepLorvoVexPositionTranSettMasterDetailSelect.qStockCodeColumn) = value
                End Set
            End Property
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Property TradeDate() As Date
                Get
                    ' TradeDate converts to a Date; a DBNull cell fails here with
                    ' InvalidCastException because no null guard exists in this getter.
                    Return CType(Me(Me.tablepLorvoVexPositionTranSettMasterDetailSelect.TradeDateColumn),Date)
                End Get
                Set
                    Me(Me.tablepLorvoVexPositionTranSettMasterDetailSelect.TradeDateColumn) = value
                End Set
            End Property
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Property SettleID() As String
                Get
                    ' SettleID is read as a String; this row keeps no link to rows of the
                    ' settlement class, so any matching of SettleID values is done elsewhere.
                    Return CType(Me(Me.tablepLorvoVexPositionTranSettMasterDetailSelect.SettleIDColumn),String)
                End Get
                Set
                    Me(Me.tablepLorvoVexPositionTranSettMasterDetailSelect.SettleIDColumn) = value
                End Set
            End Property
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Property SCNetProceed() As Decimal
                Get
                    ' SCNetProceed is a Decimal, so an amount such as 1000.05 keeps all its
                    ' decimal digits when read and written back.
                    Return CType(Me(Me.tablepLorvoVexPositionTranSettMasterDetailSelect.SCNetProceedColumn),Decimal)
                End Get
                Set
                    Me(Me.tablepLorvoVexPositionTranSettMasterDetailSelect.SCNetProceedColumn) = value
                End Set
            End Property
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Property SettCurrency() As String
                Get
                    ' SettCurrency is returned as stored, with no check of its length or content.
                    Return CType(Me(Me.tablepLorvoVexPositionTranSettMasterDetailSelect.SettCurrencyColumn),String)
                End Get
                Set
                    Me(Me.tablepLorvoVexPositionTranSettMasterDetailSelect.SettCurrencyColumn) = value
                End Set
            End Property
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Property UnitFaceValue() As Decimal
                Get
                    ' UnitFaceValue is exact Decimal; multiplying it by another Decimal keeps
                    ' base-10 precision, while mixing it with a Double needs an explicit
                    ' conversion.
                    Return CType(Me(Me.tablepLorvoVexPositionTranSettMasterDetailSelect.UnitFaceValueColumn),Decimal)
                End Get
                Set
                    Me(Me.tablepLorvoVexPositionTranSettMasterDetailSelect.UnitFaceValueColumn) = value
                End Set
            End Property
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Property AccDate() As Date
                Get
                    ' AccDate converts to Date the same way as TradeDate; the two columns are read
                    ' independently and nothing here orders or compares them.
                    Return CType(Me(Me.tablepLorvoVexPositionTranSettMasterDetailSelect.AccDateColumn),Date)
                End Get
                Set
                    Me(Me.tablepLorvoVexPositionTranSettMasterDetailSelect.AccDateColumn) = value
                End Set
            End Property
        End Class
        
        '''<summary>
        '''Represents strongly named DataRow class.
        '''</summary>
        Public Class pLorvoVexPositionSettMasterDetailSelectRow
            Inherits Global.System.Data.DataRow
            
            ''' <summary>
            ''' Typed reference to the owning table, cached by the constructor for use by every
            ''' property of this class.
            ''' </summary>
            Private tablepLorvoVexPositionSettMasterDetailSelect As pLorvoVexPositionSettMasterDetailSelectDataTable
            
            ''' <summary>
            ''' Friend constructor: rows of this class are built by their table through a
            ''' DataRowBuilder, not by callers directly.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
                MyBase.New(rb)
                ' The cast fails with InvalidCastException unless the owning table is a
                ' pLorvoVexPositionSettMasterDetailSelectDataTable.
                Me.tablepLorvoVexPositionSettMasterDetailSelect = CType(Me.Table,pLorvoVexPositionSettMasterDetailSelectDataTable)
            End Sub
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Property qSettleID() As String
                Get
                    ' qSettleID is read without a DBNull guard; a null cell raises
                    ' InvalidCastException from CType.
                    Return CType(Me(Me.tablepLorvoVexPositionSettMasterDetailSelect.qSettleIDColumn),String)
                End Get
                Set
                    Me(Me.tablepLorvoVexPositionSettMasterDetailSelect.qSettleIDColumn) = value
                End Set
            End Property
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Property qEventTrxID() As String
                Get
                    ' Same column name as in the class above, but it is resolved through this
                    ' class's own table, so the two row classes stay independent.
                    Return CType(Me(Me.tablepLorvoVexPositionSettMasterDetailSelect.qEventTrxIDColumn),String)
                End Get
                Set
                    Me(Me.tablepLorvoVexPositionSettMasterDetailSelect.qEventTrxIDColumn) = value
                End Set
            End Property
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Property SettleDate() As Date
                Get
                    ' SettleDate returns the stored Date unchanged; this getter does no calendar
                    ' adjustment.
                    Return CType(Me(Me.tablepLorvoVexPositionSettMasterDetailSelect.SettleDateColumn),Date)
                End Get
                Set
                    Me(Me.tablepLorvoVexPositionSettMasterDetailSelect.SettleDateColumn) = value
                End Set
            End Property
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Property SettleAmt() As Decimal
                Get
                    ' SettleAmt is Decimal, so totals built by adding these values keep cents
                    ' exact, for example 100.10 + 200.20 = 300.30 with no rounding error.
                    Return CType(Me(Me.tablepLorvoVexPositionSettMasterDetailSelect.SettleAmtColumn),Decimal)
                End Get
                Set
                    Me(Me.tablepLorvoVexPositionSettMasterDetailSelect.SettleAmtColumn) = value
                End Set
            End Property
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Property qFundCode() As String
                Get
                    ' Unguarded String read, like the other string columns of this class.
                    Return CType(Me(Me.tablepLorvoVexPositionSettMasterDetailSelect.qFundCodeColumn),String)
                End Get
                Set
                    Me(Me.tablepLorvoVexPositionSettMasterDetailSelect.qFundCodeColumn) = value
                End Set
            End Property
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Property SettleBankAcc() As String
                Get
                    ' SettleBankAcc is returned exactly as stored, with no masking or
                    ' reformatting.
                    Return CType(Me(Me.tablepLorvoVexPositionSettMasterDetailSelect.SettleBankAccColumn),String)
                End Get
                Set
                    Me(Me.tablepLorvoVexPositionSettMasterDetailSelect.SettleBankAccColumn) = value
                End Set
            End Property
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Property qCPCode() As String
                Get
                    ' qCPCode is read the same way as the other q-prefixed columns of this class:
                    ' as a String with no DBNull guard.
                    Return CType(Me(Me.tablepLorvoVexPositionSettMasterDetailSelect.qCPCodeColumn),String)
                End Get
                Set
                    Me(Me.tablepLorvoVexPositionSettMasterDetailSelect.qCPCodeColumn) = value
                End Set
            End Property
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Property KeyInBy() As String
                Get
                    ' KeyInBy is read from this table's column object, not from the column of the
                    ' same name in the other row classes.
                    Return CType(Me(Me.tablepLorvoVexPositionSettMasterDetailSelect.KeyInByColumn),String)
                End Get
                Set
                    Me(Me.tablepLorvoVexPositionSettMasterDetailSelect.KeyInByColumn) = value
                End Set
            End Property
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Property KeyInDate() As Date
                Get
                    ' KeyInDate converts to Date; a DBNull cell raises InvalidCastException here.
                    Return CType(Me(Me.tablepLorvoVexPositionSettMasterDetailSelect.KeyInDateColumn),Date)
                End Get
                Set
                    Me(Me.tablepLorvoVexPositionSettMasterDetailSelect.KeyInDateColumn) = value
                End Set
            End Property
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Property qTrnCode() As String
                Get
                    ' qTrnCode is returned as stored; a DBNull cell makes the conversion fail.
                    Return CType(Me(Me.tablepLorvoVexPositionSettMasterDetailSelect.qTrnCodeColumn),String)
                End Get
                Set
                    Me(Me.tablepLorvoVexPositionSettMasterDetailSelect.qTrnCodeColumn) = value
                End Set
            End Property
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Property AccDate() As Date
                Get
                    ' AccDate is the last column of this row class; like the others, it converts
                    ' the boxed cell with CType and has no null fallback.
                    Return CType(Me(Me.tablepLorvoVexPositionSettMasterDetailSelect.AccDateColumn),Date)
                End Get
                Set
                    Me(Me.tablepLorvoVexPositionSettMasterDetailSelect.AccDateColumn) = value
                End Set
            End Property
        End Class
        
        '''<summary>
        '''Represents strongly named DataRow class.
        '''</summary>
        Public Class sp_EodExchangeCheckRow
            Inherits Global.System.Data.DataRow
            
            ''' <summary>
            ''' Typed reference to the sp_EodExchangeCheck table, set in the constructor and used by
            ''' every property and null helper below.
            ''' </summary>
            Private tablesp_EodExchangeCheck As sp_EodExchangeCheckDataTable
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
                MyBase.New(rb)
                ' The cast throws InvalidCastException unless the owning table is an
                ' sp_EodExchangeCheckDataTable; every accessor in this class depends on this field
                ' being set.
                Me.tablesp_EodExchangeCheck = CType(Me.Table,sp_EodExchangeCheckDataTable)
            End Sub
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Property FundCurrency() As String
                Get
                    Try 
                        ' All five columns of this row class are read through the same Try guard,
                        ' so a DBNull cell always becomes a StrongTypingException naming the
                        ' column, and each column has its own Is...Null test.
                        Return CType(Me(Me.tablesp_EodExchangeCheck.FundCurrencyColumn),String)
                    Catch e As Global.System.InvalidCastException
                        Throw New Global.System.Data.StrongTypingException("The value for column 'FundCurrency' in table 'sp_EodExchangeCheck' is DBNull.", e)
                    End Try
                End Get
                Set
                    ' Setting FundCurrency to a string clears any earlier DBNull, so
                    ' IsFundCurrencyNull then returns False.
                    Me(Me.tablesp_EodExchangeCheck.FundCurrencyColumn) = value
                End Set
            End Property
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Property StockCurrency() As String
                Get
                    Try 
                        ' StockCurrency here belongs to sp_EodExchangeCheck and is a different
                        ' column from the StockCurrency of the impairment-holding row, although
                        ' the accessor code is the same.
                        Return CType(Me(Me.tablesp_EodExchangeCheck.StockCurrencyColumn),String)
                    Catch e As Global.System.InvalidCastException
                        Throw New Global.System.Data.StrongTypingException("The value for column 'StockCurrency' in table 'sp_EodExchangeCheck' is DBNull.", e)
                    End Try
                End Get
                Set
                    Me(Me.tablesp_EodExchangeCheck.StockCurrencyColumn) = value
                End Set
            End Property
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Property PassFlag() As Integer
                Get
                    Try 
                        ' PassFlag is returned as Integer; if the cell holds 1 the getter returns
                        ' 1, and if it holds DBNull the getter throws. Test IsPassFlagNull first
                        ' when the value may be missing.
                        Return CType(Me(Me.tablesp_EodExchangeCheck.PassFlagColumn),Integer)
                    Catch e As Global.System.InvalidCastException
                        Throw New Global.System.Data.StrongTypingException("The value for column 'PassFlag' in table 'sp_EodExchangeCheck' is DBNull.", e)
                    End Try
                End Get
                Set
                    ' Any Integer can be stored; the setter does not restrict PassFlag to
                    ' particular values.
                    Me(Me.tablesp_EodExchangeCheck.PassFlagColumn) = value
                End Set
            End Property
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Property Message() As String
                Get
                    Try 
                        ' Message is read as a String under the same guard; the getter does not
                        ' turn DBNull into Nothing.
                        Return CType(Me(Me.tablesp_EodExchangeCheck.MessageColumn),String)
                    Catch e As Global.System.InvalidCastException
                        Throw New Global.System.Data.StrongTypingException("The value for column 'Message' in table 'sp_EodExchangeCheck' is DBNull.", e)
                    End Try
                End Get
                Set
                    Me(Me.tablesp_EodExchangeCheck.MessageColumn) = value
                End Set
            End Property
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Property FXSource() As Short
                Get
                    Try 
                        ' The CType to Short is checked: a boxed Int16 2 returns 2, a value
                        ' outside the Int16 range raises OverflowException, and only
                        ' InvalidCastException is turned into StrongTypingException here.
                        Return CType(Me(Me.tablesp_EodExchangeCheck.FXSourceColumn),Short)
                    Catch e As Global.System.InvalidCastException
                        Throw New Global.System.Data.StrongTypingException("The value for column 'FXSource' in table 'sp_EodExchangeCheck' is DBNull.", e)
                    End Try
                End Get
                Set
                    ' The Short argument is converted to the FXSource column's DataType on store;
                    ' the getter reads it back through the same checked conversion.
                    Me(Me.tablesp_EodExchangeCheck.FXSourceColumn) = value
                End Set
            End Property
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Function IsFundCurrencyNull() As Boolean
                ' True only when FundCurrency holds DBNull; checking this before reading
                ' FundCurrency avoids the StrongTypingException.
                Return Me.IsNull(Me.tablesp_EodExchangeCheck.FundCurrencyColumn)
            End Function
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Sub SetFundCurrencyNull()
                ' Stores DBNull.Value so that IsFundCurrencyNull returns True and the FundCurrency
                ' getter throws until a new value is assigned.
                Me(Me.tablesp_EodExchangeCheck.FundCurrencyColumn) = Global.System.Convert.DBNull
            End Sub
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Function IsStockCurrencyNull() As Boolean
                ' Guard for the StockCurrency getter of this class: True means reading it would
                ' throw.
                Return Me.IsNull(Me.tablesp_EodExchangeCheck.StockCurrencyColumn)
            End Function
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Sub SetStockCurrencyNull()
                ' Writes DBNull through the indexer, so column-change events fire as for any other
                ' value.
                Me(Me.tablesp_EodExchangeCheck.StockCurrencyColumn) = Global.System.Convert.DBNull
            End Sub
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Function IsPassFlagNull() As Boolean
                ' Use before PassFlag whenever the cell may be empty; the getter has no default to
                ' return instead.
                Return Me.IsNull(Me.tablesp_EodExchangeCheck.PassFlagColumn)
            End Function
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Sub SetPassFlagNull()
                ' After this call IsPassFlagNull returns True, and PassFlag throws
                ' StrongTypingException until it is set again.
                Me(Me.tablesp_EodExchangeCheck.PassFlagColumn) = Global.System.Convert.DBNull
            End Sub
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Function IsMessageNull() As Boolean
                ' True when Message holds DBNull; checking it first lets a caller handle a missing
                ' message without catching StrongTypingException.
                Return Me.IsNull(Me.tablesp_EodExchangeCheck.MessageColumn)
            End Function
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Sub SetMessageNull()
                ' Clears Message to DBNull rather than to a string, so IsMessageNull reports it as
                ' null.
                Me(Me.tablesp_EodExchangeCheck.MessageColumn) = Global.System.Convert.DBNull
            End Sub
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Function IsFXSourceNull() As Boolean
                ' Guard for FXSource; True means the Short getter would throw
                ' StrongTypingException.
                Return Me.IsNull(Me.tablesp_EodExchangeCheck.FXSourceColumn)
            End Function
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Sub SetFXSourceNull()
                ' Stores DBNull in FXSource, the only Short column of this class; setting it back
                ' requires a Short value.
                Me(Me.tablesp_EodExchangeCheck.FXSourceColumn) = Global.System.Convert.DBNull
            End Sub
        End Class
        
        '''<summary>
        '''Represents strongly named DataRow class.
        '''</summary>
        Partial Public Class pvLorvoVexPositionMstHstSelectCurrentUTFHoldingRow
            Inherits Global.System.Data.DataRow
            
            ''' <summary>
            ''' Friend constructor called by the table's DataRowBuilder; this class gets its typed
            ''' table reference here the same way as the classes above.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
                MyBase.New(rb)
                ' The cast fails with InvalidCastException unless the owning table is a
                ' pvLorvoVexPositionMstHstSelectCurrentUTFHoldingDataTable.
                Me.tablepvLorvoVexPositionMstHstSelectCurrentUTFHolding = CType(Me.Table,pvLorvoVexPositionMstHstSelectCurrentUTFHoldingDataTable)
            End Sub
            
        End Class
        
    End Class
    
End Namespace
