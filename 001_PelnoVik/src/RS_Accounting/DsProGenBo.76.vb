' Gives typed, per-column access to rows of three result tables held in the DsProGenBo DataSet, so
' callers read and write fields as String, Date, Integer, Short, Decimal or Double instead of
' indexing a DataRow with Object values. Each row class reaches its owning typed table through a
' field and passes that table's DataColumn objects to the DataRow indexer, converting the returned
' Object with CType. A read therefore depends on the stored value converting to the property type.
' DBNull or a mismatched value surfaces as an exception, which is wrapped in StrongTypingException
' only where a Try block surrounds the read. Writes go through the same indexer, so the DataSet's
' row-state tracking and column type checks apply to every assignment.
Namespace RS_Accounting
Partial Public Class DsProGenBo
    Inherits DataSet
    
    Partial Public Class pLorvoVexPositionSettMasterDetailSelectRow
        Inherits DataRow
        
        ''' <summary>
        ''' Reads the SettleBankAcc column as String through the row's typed table reference. With
        ''' no Try block here, a DBNull value makes CType throw InvalidCastException straight to the
        ''' caller rather than a StrongTypingException. DebuggerNonUserCode makes the debugger step
        ''' over this accessor.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property SettleBankAcc() As String
            Get
                Return CType(Me(Me.tablepLorvoVexPositionSettMasterDetailSelect.SettleBankAccColumn),String)
            End Get
            Set
                ' Assigning through the DataRow indexer marks an Unchanged row as Modified and
                ' raises the table's column-change events. It throws for a row that has been
                ' deleted.
                Me(Me.tablepLorvoVexPositionSettMasterDetailSelect.SettleBankAccColumn) = value
            End Set
        End Property
        
        ''' <summary>
        ''' Same unguarded string read as SettleBankAcc, so a DBNull field fails inside the CType
        ''' conversion instead of returning Nothing.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property qCPCode() As String
            Get
                Return CType(Me(Me.tablepLorvoVexPositionSettMasterDetailSelect.qCPCodeColumn),String)
            End Get
            Set
                Me(Me.tablepLorvoVexPositionSettMasterDetailSelect.qCPCodeColumn) = value
            End Set
        End Property
        
        ''' <summary>
        ''' A plain String column with the same unwrapped conversion, so the read fails on DBNull
        ''' just as SettleBankAcc does.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property KeyInBy() As String
            Get
                Return CType(Me(Me.tablepLorvoVexPositionSettMasterDetailSelect.KeyInByColumn),String)
            End Get
            Set
                Me(Me.tablepLorvoVexPositionSettMasterDetailSelect.KeyInByColumn) = value
            End Set
        End Property
        
        ''' <summary>
        ''' Date is a value type, so CType has no Nothing to return for DBNull. A null stored date
        ''' throws InvalidCastException here instead of yielding a default such as Date.MinValue.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property KeyInDate() As Date
            Get
                Return CType(Me(Me.tablepLorvoVexPositionSettMasterDetailSelect.KeyInDateColumn),Date)
            End Get
            Set
                ' The Date is boxed into the column as given, so its time-of-day part is kept.
                ' Nothing here trims it to a calendar day.
                Me(Me.tablepLorvoVexPositionSettMasterDetailSelect.KeyInDateColumn) = value
            End Set
        End Property
        
        ''' <summary>
        ''' String read with no null handling, like the other text columns of this row class.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property qTrnCode() As String
            Get
                Return CType(Me(Me.tablepLorvoVexPositionSettMasterDetailSelect.qTrnCodeColumn),String)
            End Get
            Set
                Me(Me.tablepLorvoVexPositionSettMasterDetailSelect.qTrnCodeColumn) = value
            End Set
        End Property
        
        ''' <summary>
        ''' Same value-type conversion as KeyInDate: a DBNull AccDate throws on read instead of
        ''' returning a default date.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property AccDate() As Date
            Get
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
        Inherits DataRow
        
        ''' <summary>
        ''' Typed handle to the owning sp_EodExchangeCheckDataTable, set once in the constructor.
        ''' Every accessor below takes its DataColumn objects from here rather than looking columns
        ''' up by name.
        ''' </summary>
        Private tablesp_EodExchangeCheck As sp_EodExchangeCheckDataTable
        
        ''' <summary>
        ''' Friend, so rows are created only from within this assembly, through a DataRowBuilder
        ''' that ties the new row to its table.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Friend Sub New(ByVal rb As DataRowBuilder)
            MyBase.New(rb)
            ' Must follow MyBase.New, because the base constructor is what sets Me.Table. The
            ' CType throws InvalidCastException if the row was built for a table of any other
            ' type.
            Me.tablesp_EodExchangeCheck = CType(Me.Table,sp_EodExchangeCheckDataTable)
        End Sub
        
        ''' <summary>
        ''' Catches only InvalidCastException from the conversion and rethrows it as
        ''' StrongTypingException, keeping the original as the inner exception. The message names
        ''' DBNull, but any failed cast of the stored value takes this path. Calling
        ''' IsFundCurrencyNull first avoids the exception.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property FundCurrency() As String
            Get
                Try 
                    Return CType(Me(Me.tablesp_EodExchangeCheck.FundCurrencyColumn),String)
                Catch e As InvalidCastException
                    Throw New StrongTypingException("The value for column 'FundCurrency' in table 'sp_EodExchangeCheck' is DBNull.", e)
                End Try
            End Get
            Set
                ' To clear the field to a database null, use SetFundCurrencyNull, which writes
                ' DBNull through the same column object.
                Me(Me.tablesp_EodExchangeCheck.FundCurrencyColumn) = value
            End Set
        End Property
        
        ''' <summary>
        ''' Same wrapped read as FundCurrency. The two currency columns are tested and read
        ''' independently, so one can be DBNull while the other holds a value.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property StockCurrency() As String
            Get
                Try 
                    Return CType(Me(Me.tablesp_EodExchangeCheck.StockCurrencyColumn),String)
                Catch e As InvalidCastException
                    Throw New StrongTypingException("The value for column 'StockCurrency' in table 'sp_EodExchangeCheck' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablesp_EodExchangeCheck.StockCurrencyColumn) = value
            End Set
        End Property
        
        ''' <summary>
        ''' Integer read. For example, a stored 1 returns 1, but DBNull makes CType fail and the
        ''' caller receives StrongTypingException, not 0. Test IsPassFlagNull when the value may be
        ''' missing.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property PassFlag() As Integer
            Get
                Try 
                    Return CType(Me(Me.tablesp_EodExchangeCheck.PassFlagColumn),Integer)
                Catch e As InvalidCastException
                    Throw New StrongTypingException("The value for column 'PassFlag' in table 'sp_EodExchangeCheck' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablesp_EodExchangeCheck.PassFlagColumn) = value
            End Set
        End Property
        
        ''' <summary>
        ''' Text read with the same InvalidCastException-to-StrongTypingException wrapping as the
        ''' other columns of this table.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property Message() As String
            Get
                Try 
                    Return CType(Me(Me.tablesp_EodExchangeCheck.MessageColumn),String)
                Catch e As InvalidCastException
                    Throw New StrongTypingException("The value for column 'Message' in table 'sp_EodExchangeCheck' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablesp_EodExchangeCheck.MessageColumn) = value
            End Set
        End Property
        
        ''' <summary>
        ''' The narrowest numeric property here. The setter takes a Short, so a caller holding an
        ''' Integer must narrow it first. CShort(40000), for instance, throws OverflowException
        ''' before the row is touched.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property FXSource() As Short
            Get
                Try 
                    Return CType(Me(Me.tablesp_EodExchangeCheck.FXSourceColumn),Short)
                Catch e As InvalidCastException
                    Throw New StrongTypingException("The value for column 'FXSource' in table 'sp_EodExchangeCheck' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablesp_EodExchangeCheck.FXSourceColumn) = value
            End Set
        End Property
        
        ''' <summary>
        ''' Returns True only when the stored value is DBNull, using DataRow.IsNull with the cached
        ''' column. This is the test that lets callers read FundCurrency without reaching the
        ''' StrongTypingException path.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function IsFundCurrencyNull() As Boolean
            Return Me.IsNull(Me.tablesp_EodExchangeCheck.FundCurrencyColumn)
        End Function
        
        ''' <summary>
        ''' Stores System.Convert.DBNull, the DBNull.Value instance. Afterwards IsFundCurrencyNull
        ''' returns True and the FundCurrency getter throws. Like any assignment, it marks the row
        ''' as changed.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub SetFundCurrencyNull()
            Me(Me.tablesp_EodExchangeCheck.FundCurrencyColumn) = System.Convert.DBNull
        End Sub
        
        ''' <summary>
        ''' Null test for StockCurrency. Checking only FundCurrency says nothing about this column.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function IsStockCurrencyNull() As Boolean
            Return Me.IsNull(Me.tablesp_EodExchangeCheck.StockCurrencyColumn)
        End Function
        
        ''' <summary>
        ''' Writes DBNull to StockCurrency, after which the StockCurrency getter throws
        ''' StrongTypingException until a string is assigned again.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub SetStockCurrencyNull()
            Me(Me.tablesp_EodExchangeCheck.StockCurrencyColumn) = System.Convert.DBNull
        End Sub
        
        ''' <summary>
        ''' Distinguishes a missing flag from a stored value: a stored 0 returns False here, and
        ''' only DBNull returns True.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function IsPassFlagNull() As Boolean
            Return Me.IsNull(Me.tablesp_EodExchangeCheck.PassFlagColumn)
        End Function
        
        ''' <summary>
        ''' After this call PassFlag throws on read instead of returning a number. Assigning any
        ''' Integer, 0 included, makes the column non-null again.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub SetPassFlagNull()
            Me(Me.tablesp_EodExchangeCheck.PassFlagColumn) = System.Convert.DBNull
        End Sub
        
        ''' <summary>
        ''' Null test for Message, to be used before reading the Message property.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function IsMessageNull() As Boolean
            Return Me.IsNull(Me.tablesp_EodExchangeCheck.MessageColumn)
        End Function
        
        ''' <summary>
        ''' Clears Message to DBNull. An empty string assigned through the setter is a different,
        ''' non-null value and would make IsMessageNull return False.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub SetMessageNull()
            Me(Me.tablesp_EodExchangeCheck.MessageColumn) = System.Convert.DBNull
        End Sub
        
        ''' <summary>
        ''' Null test for FXSource. Because Short cannot hold Nothing, this is the only way to tell
        ''' an absent value from a stored number such as 0.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function IsFXSourceNull() As Boolean
            Return Me.IsNull(Me.tablesp_EodExchangeCheck.FXSourceColumn)
        End Function
        
        ''' <summary>
        ''' Writes DBNull to FXSource, the last column of this table with an IsNull/SetNull pair.
        ''' Reading FXSource afterwards raises StrongTypingException.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub SetFXSourceNull()
            Me(Me.tablesp_EodExchangeCheck.FXSourceColumn) = System.Convert.DBNull
        End Sub
    End Class
    
    Partial Public Class pvLorvoVexPositionMstHstSelectCurrentUTFHoldingRow
        Inherits DataRow
        
        ''' <summary>
        ''' Friend constructor taking the DataRowBuilder the base DataRow needs to bind the row to
        ''' its table.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Friend Sub New(ByVal rb As DataRowBuilder)
            MyBase.New(rb)
            ' Caches the owning table as pvLorvoVexPositionMstHstSelectCurrentUTFHoldingDataTable
            ' for every accessor below. It runs after MyBase.New for the same reason as in
            ' sp_EodExchangeCheckRow, and throws InvalidCastException if the table has another
            ' type.
            Me.tablepvLorvoVexPositionMstHstSelectCurrentUTFHolding = CType(Me.Table,pvLorvoVexPositionMstHstSelectCurrentUTFHoldingDataTable)
        End Sub
        
        ''' <summary>
        ''' Integer read without a Try block, so DBNull here raises a bare InvalidCastException
        ''' rather than StrongTypingException.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property qMasterFlag() As Integer
            Get
                Return CType(Me(Me.tablepvLorvoVexPositionMstHstSelectCurrentUTFHolding.qMasterFlagColumn),Integer)
            End Get
            Set
                Me(Me.tablepvLorvoVexPositionMstHstSelectCurrentUTFHolding.qMasterFlagColumn) = value
            End Set
        End Property
        
        ''' <summary>
        ''' Unwrapped Date conversion: a DBNull HistoryDate throws on read rather than producing a
        ''' default date.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property HistoryDate() As Date
            Get
                Return CType(Me(Me.tablepvLorvoVexPositionMstHstSelectCurrentUTFHolding.HistoryDateColumn),Date)
            End Get
            Set
                Me(Me.tablepvLorvoVexPositionMstHstSelectCurrentUTFHolding.HistoryDateColumn) = value
            End Set
        End Property
        
        ''' <summary>
        ''' String read of qMasterID with no null handling.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property qMasterID() As String
            Get
                Return CType(Me(Me.tablepvLorvoVexPositionMstHstSelectCurrentUTFHolding.qMasterIDColumn),String)
            End Get
            Set
                Me(Me.tablepvLorvoVexPositionMstHstSelectCurrentUTFHolding.qMasterIDColumn) = value
            End Set
        End Property
        
        ''' <summary>
        ''' String read of qProductType, converted by CType with no null handling, the same as
        ''' qMasterID.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property qProductType() As String
            Get
                Return CType(Me(Me.tablepvLorvoVexPositionMstHstSelectCurrentUTFHolding.qProductTypeColumn),String)
            End Get
            Set
                Me(Me.tablepvLorvoVexPositionMstHstSelectCurrentUTFHolding.qProductTypeColumn) = value
            End Set
        End Property
        
        ''' <summary>
        ''' PurchaseDate, MarketValueDate and MaturityDate below are three separate Date columns.
        ''' Each is read and written on its own, and nothing here checks their order against one
        ''' another.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property PurchaseDate() As Date
            Get
                Return CType(Me(Me.tablepvLorvoVexPositionMstHstSelectCurrentUTFHolding.PurchaseDateColumn),Date)
            End Get
            Set
                Me(Me.tablepvLorvoVexPositionMstHstSelectCurrentUTFHolding.PurchaseDateColumn) = value
            End Set
        End Property
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property MarketValueDate() As Date
            Get
                Return CType(Me(Me.tablepvLorvoVexPositionMstHstSelectCurrentUTFHolding.MarketValueDateColumn),Date)
            End Get
            Set
                Me(Me.tablepvLorvoVexPositionMstHstSelectCurrentUTFHolding.MarketValueDateColumn) = value
            End Set
        End Property
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property MaturityDate() As Date
            Get
                Return CType(Me(Me.tablepvLorvoVexPositionMstHstSelectCurrentUTFHolding.MaturityDateColumn),Date)
            End Get
            Set
                Me(Me.tablepvLorvoVexPositionMstHstSelectCurrentUTFHolding.MaturityDateColumn) = value
            End Set
        End Property
        
        ''' <summary>
        ''' qFundCode and qStockCode are independent string columns. Setting one does not touch the
        ''' other.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property qFundCode() As String
            Get
                Return CType(Me(Me.tablepvLorvoVexPositionMstHstSelectCurrentUTFHolding.qFundCodeColumn),String)
            End Get
            Set
                Me(Me.tablepvLorvoVexPositionMstHstSelectCurrentUTFHolding.qFundCodeColumn) = value
            End Set
        End Property
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property qStockCode() As String
            Get
                Return CType(Me(Me.tablepvLorvoVexPositionMstHstSelectCurrentUTFHolding.qStockCodeColumn),String)
            End Get
            Set
                Me(Me.tablepvLorvoVexPositionMstHstSelectCurrentUTFHolding.qStockCodeColumn) = value
            End Set
        End Property
        
        ''' <summary>
        ''' ParcelID is a String, so a numeric-looking identifier keeps any leading zeros exactly as
        ''' stored.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property ParcelID() As String
            Get
                Return CType(Me(Me.tablepvLorvoVexPositionMstHstSelectCurrentUTFHolding.ParcelIDColumn),String)
            End Get
            Set
                Me(Me.tablepvLorvoVexPositionMstHstSelectCurrentUTFHolding.ParcelIDColumn) = value
            End Set
        End Property
        
        ''' <summary>
        ''' The only property in this class whose read is wrapped. A DBNull UnitFaceValue becomes
        ''' StrongTypingException, whereas DBNull in neighbouring Decimal columns such as CostSC
        ''' reaches the caller as a bare InvalidCastException.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property UnitFaceValue() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tablepvLorvoVexPositionMstHstSelectCurrentUTFHolding.UnitFaceValueColumn),Decimal)
                Catch e As InvalidCastException
                    ' The table name is split across two literals joined with &, so the message
                    ' still reads as one unbroken name.
                    Throw New StrongTypingException("The value for column 'UnitFaceValue' in table 'pvLorvoVexPositionMstHstSelectCurrent"& _ 
                            "UTFHolding' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablepvLorvoVexPositionMstHstSelectCurrentUTFHolding.UnitFaceValueColumn) = value
            End Set
        End Property
        
        ''' <summary>
        ''' CostSC and CostFC are separate Decimal columns. Nothing in this row converts one into
        ''' the other, so each is returned exactly as stored.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property CostSC() As Decimal
            Get
                Return CType(Me(Me.tablepvLorvoVexPositionMstHstSelectCurrentUTFHolding.CostSCColumn),Decimal)
            End Get
            Set
                Me(Me.tablepvLorvoVexPositionMstHstSelectCurrentUTFHolding.CostSCColumn) = value
            End Set
        End Property
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property CostFC() As Decimal
            Get
                Return CType(Me(Me.tablepvLorvoVexPositionMstHstSelectCurrentUTFHolding.CostFCColumn),Decimal)
            End Get
            Set
                Me(Me.tablepvLorvoVexPositionMstHstSelectCurrentUTFHolding.CostFCColumn) = value
            End Set
        End Property
        
        ''' <summary>
        ''' A further Decimal cost column, read and written independently of CostSC and CostFC.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property DevCostFC() As Decimal
            Get
                Return CType(Me(Me.tablepvLorvoVexPositionMstHstSelectCurrentUTFHolding.DevCostFCColumn),Decimal)
            End Get
            Set
                Me(Me.tablepvLorvoVexPositionMstHstSelectCurrentUTFHolding.DevCostFCColumn) = value
            End Set
        End Property
        
        ''' <summary>
        ''' Status is free text here. Nothing in this row restricts which strings may be assigned.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property Status() As String
            Get
                Return CType(Me(Me.tablepvLorvoVexPositionMstHstSelectCurrentUTFHolding.StatusColumn),String)
            End Get
            Set
                Me(Me.tablepvLorvoVexPositionMstHstSelectCurrentUTFHolding.StatusColumn) = value
            End Set
        End Property
        
        ''' <summary>
        ''' Decimal keeps base-10 amounts exact. For example, 0.1 plus 0.2 stored in this column
        ''' sums to exactly 0.3, which a Double would not.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property BookValue() As Decimal
            Get
                Return CType(Me(Me.tablepvLorvoVexPositionMstHstSelectCurrentUTFHolding.BookValueColumn),Decimal)
            End Get
            Set
                Me(Me.tablepvLorvoVexPositionMstHstSelectCurrentUTFHolding.BookValueColumn) = value
            End Set
        End Property
        
        ''' <summary>
        ''' A Decimal column distinct from BookValue. The getter does not round, so any fractional
        ''' part stored is returned unchanged.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property BookValue1Int() As Decimal
            Get
                Return CType(Me(Me.tablepvLorvoVexPositionMstHstSelectCurrentUTFHolding.BookValue1IntColumn),Decimal)
            End Get
            Set
                Me(Me.tablepvLorvoVexPositionMstHstSelectCurrentUTFHolding.BookValue1IntColumn) = value
            End Set
        End Property
        
        ''' <summary>
        ''' MarketValueSC and MarketValueFC are stored side by side. Neither getter derives one from
        ''' the other or from ExchgRate.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property MarketValueSC() As Decimal
            Get
                Return CType(Me(Me.tablepvLorvoVexPositionMstHstSelectCurrentUTFHolding.MarketValueSCColumn),Decimal)
            End Get
            Set
                Me(Me.tablepvLorvoVexPositionMstHstSelectCurrentUTFHolding.MarketValueSCColumn) = value
            End Set
        End Property
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property MarketValueFC() As Decimal
            Get
                Return CType(Me(Me.tablepvLorvoVexPositionMstHstSelectCurrentUTFHolding.MarketValueFCColumn),Decimal)
            End Get
            Set
                Me(Me.tablepvLorvoVexPositionMstHstSelectCurrentUTFHolding.MarketValueFCColumn) = value
            End Set
        End Property
        
        ''' <summary>
        ''' Separate Decimal column, read without a null guard like the other amounts in this class.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property RefMarketValueFC() As Decimal
            Get
                Return CType(Me(Me.tablepvLorvoVexPositionMstHstSelectCurrentUTFHolding.RefMarketValueFCColumn),Decimal)
            End Get
            Set
                Me(Me.tablepvLorvoVexPositionMstHstSelectCurrentUTFHolding.RefMarketValueFCColumn) = value
            End Set
        End Property
        
        ''' <summary>
        ''' Decimal read. DBNull here throws InvalidCastException rather than returning 0.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property LastMarketValue() As Decimal
            Get
                Return CType(Me(Me.tablepvLorvoVexPositionMstHstSelectCurrentUTFHolding.LastMarketValueColumn),Decimal)
            End Get
            Set
                Me(Me.tablepvLorvoVexPositionMstHstSelectCurrentUTFHolding.LastMarketValueColumn) = value
            End Set
        End Property
        
        ''' <summary>
        ''' Double, unlike the Decimal amount columns around it. In Visual Basic, Decimal multiplied
        ''' by Double yields Double, so CostFC * ExchgRate loses Decimal exactness unless the rate
        ''' is first converted with CDec.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property ExchgRate() As Double
            Get
                Return CType(Me(Me.tablepvLorvoVexPositionMstHstSelectCurrentUTFHolding.ExchgRateColumn),Double)
            End Get
            Set
                Me(Me.tablepvLorvoVexPositionMstHstSelectCurrentUTFHolding.ExchgRateColumn) = value
            End Set
        End Property
        
        ''' <summary>
        ''' A stored value read as Decimal; this row does not compute it from the cost and market
        ''' columns.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property UnrealisedGainsStock() As Decimal
            Get
                Return CType(Me(Me.tablepvLorvoVexPositionMstHstSelectCurrentUTFHolding.UnrealisedGainsStockColumn),Decimal)
            End Get
            Set
                Me(Me.tablepvLorvoVexPositionMstHstSelectCurrentUTFHolding.UnrealisedGainsStockColumn) = value
            End Set
        End Property
        
        ''' <summary>
        ''' DRGainsStock and CRGainsStock hold strings, not amounts, so they are compared as text by
        ''' any caller.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property DRGainsStock() As String
            Get
                Return CType(Me(Me.tablepvLorvoVexPositionMstHstSelectCurrentUTFHolding.DRGainsStockColumn),String)
            End Get
            Set
                Me(Me.tablepvLorvoVexPositionMstHstSelectCurrentUTFHolding.DRGainsStockColumn) = value
            End Set
        End Property
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property CRGainsStock() As String
            Get
                Return CType(Me(Me.tablepvLorvoVexPositionMstHstSelectCurrentUTFHolding.CRGainsStockColumn),String)
            End Get
            Set
                Me(Me.tablepvLorvoVexPositionMstHstSelectCurrentUTFHolding.CRGainsStockColumn) = value
            End Set
        End Property
        
        ''' <summary>
        ''' UnrealisedGainsExchg is a stored Decimal, independent of UnrealisedGainsStock. Neither
        ''' getter adds the two.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property UnrealisedGainsExchg() As Decimal
            Get
                Return CType(Me(Me.tablepvLorvoVexPositionMstHstSelectCurrentUTFHolding.UnrealisedGainsExchgColumn),Decimal)
            End Get
            Set
                Me(Me.tablepvLorvoVexPositionMstHstSelectCurrentUTFHolding.UnrealisedGainsExchgColumn) = value
            End Set
        End Property
        
        ''' <summary>
        ''' String pair matching DRGainsStock and CRGainsStock, held for the UnrealisedGainsExchg
        ''' amount.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property DRGainsExchg() As String
            Get
                Return CType(Me(Me.tablepvLorvoVexPositionMstHstSelectCurrentUTFHolding.DRGainsExchgColumn),String)
            End Get
            Set
                Me(Me.tablepvLorvoVexPositionMstHstSelectCurrentUTFHolding.DRGainsExchgColumn) = value
            End Set
        End Property
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property CRGainsExchg() As String
            Get
                Return CType(Me(Me.tablepvLorvoVexPositionMstHstSelectCurrentUTFHolding.CRGainsExchgColumn),String)
            End Get
            Set
                Me(Me.tablepvLorvoVexPositionMstHstSelectCurrentUTFHolding.CRGainsExchgColumn) = value
            End Set
        End Property
        
        ''' <summary>
        ''' TIncome, TRealisedGain, TRealisedGainFX and TUnrealisedGainsStock are four independent
        ''' Decimal columns. Each is read by direct CType with no null check.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property TIncome() As Decimal
            Get
                Return CType(Me(Me.tablepvLorvoVexPositionMstHstSelectCurrentUTFHolding.TIncomeColumn),Decimal)
            End Get
            Set
                Me(Me.tablepvLorvoVexPositionMstHstSelectCurrentUTFHolding.TIncomeColumn) = value
            End Set
        End Property
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property TRealisedGain() As Decimal
            Get
                Return CType(Me(Me.tablepvLorvoVexPositionMstHstSelectCurrentUTFHolding.TRealisedGainColumn),Decimal)
            End Get
            Set
                Me(Me.tablepvLorvoVexPositionMstHstSelectCurrentUTFHolding.TRealisedGainColumn) = value
            End Set
        End Property
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property TRealisedGainFX() As Decimal
            Get
                Return CType(Me(Me.tablepvLorvoVexPositionMstHstSelectCurrentUTFHolding.TRealisedGainFXColumn),Decimal)
            End Get
            Set
                Me(Me.tablepvLorvoVexPositionMstHstSelectCurrentUTFHolding.TRealisedGainFXColumn) = value
            End Set
        End Property
        
        ''' <summary>
        ''' Last accessor of the class. Like every property here except UnitFaceValue, a DBNull
        ''' value fails in CType with an unwrapped InvalidCastException.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property TUnrealisedGainsStock() As Decimal
            Get
                Return CType(Me(Me.tablepvLorvoVexPositionMstHstSelectCurrentUTFHolding.TUnrealisedGainsStockColumn),Decimal)
            End Get
            Set
                Me(Me.tablepvLorvoVexPositionMstHstSelectCurrentUTFHolding.TUnrealisedGainsStockColumn) = value
            End Set
        End Property
        
    End Class
    
End Class
End Namespace
