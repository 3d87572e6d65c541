' Wraps one row of a typed DataSet result table so callers can read and write its columns as typed
' properties instead of through Object values. Each getter takes the cell through the column
' object held by the owning table field and casts it to the property's type. A failed cast, which
' is what happens when the cell holds DBNull, becomes a StrongTypingException that names the
' column and table. Setters write straight through the DataRow indexer, so the table's column
' types, constraints and change events still apply. The Is…Null and Set…Null members let callers
' test or clear a cell, because the getters never return a null.
Option Strict Off
Option Explicit On

Imports System
Imports System.Data

Namespace RS_UnitPricing
    
    Partial Public Class DsProGenBo
        Inherits DataSet
        
        Partial Public Class pvLorvoVexPositionMstHstSelectCurrentBondHoldingbyStockRow
            Inherits DataRow
            
            ''' <summary>
            ''' The owning typed table. It supplies every column object used below, so it must point
            ''' at the table this row belongs to before any property or null helper is called; a
            ''' Nothing here fails every member with NullReferenceException.
            ''' </summary>
            Private tablepvLorvoVexPositionMstHstSelectCurrentBondHoldingbyStock As pvLorvoVexPositionMstHstSelectCurrentBondHoldingbyStockDataTable
            
            ''' <summary>
            ''' Integer view of the qMasterFlag cell. For example, on a new row where the cell is
            ''' still DBNull, IsqMasterFlagNull returns True and reading this property throws. After
            ''' assigning 1, the getter returns 1 and IsqMasterFlagNull returns False.
            ''' </summary>
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
            Public Property qMasterFlag() As Integer
                Get
                    ' Only InvalidCastException is caught here. Other errors from the indexer,
                    ' such as reading a row that has been deleted, pass through unchanged.
                    Try 
                        ' The DataRow indexer is given the DataColumn object rather than a name,
                        ' so no name lookup happens. It returns the default row version, which is
                        ' the proposed value while an edit is open. Under Option Strict Off, CType
                        ' on an Object goes through the VB runtime conversion, and DBNull has no
                        ' conversion to Integer, so a null cell raises InvalidCastException.
                        Return CType(Me(Me.tablepvLorvoVexPositionMstHstSelectCurrentBondHoldingbyStock.qMasterFlagColumn),Integer)
                    Catch e As InvalidCastException
                        ' The original cast failure is kept as the inner exception. The two string
                        ' literals are joined into one message. Callers that can meet nulls should
                        ' check IsqMasterFlagNull first instead of relying on this exception.
                        Throw New StrongTypingException("The value for column 'qMasterFlag' in table 'pvLorvoVexPositionMstHstSelectCurrentBondHoldi"& _ 
                                "ngbyStock' is DBNull.", e)
                    End Try
                End Get
                Set
                    ' Assignment goes through the DataRow indexer, which checks the value against
                    ' the column's DataType and constraints and raises the table's ColumnChanging
                    ' and ColumnChanged events. The boxed Integer is stored as given.
                    Me(Me.tablepvLorvoVexPositionMstHstSelectCurrentBondHoldingbyStock.qMasterFlagColumn) = value
                End Set
            End Property
            
            ''' <summary>
            ''' Date is a value type and cannot hold DBNull, so a null HistoryDate cell always ends
            ''' in the exception below rather than in a default date such as Date.MinValue.
            ''' </summary>
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
            Public Property HistoryDate() As Date
                Get
                    Try 
                        ' The cell is cast to Date with CType. An empty cell surfaces as
                        ' InvalidCastException before the catch turns it into a
                        ' StrongTypingException.
                        Return CType(Me(Me.tablepvLorvoVexPositionMstHstSelectCurrentBondHoldingbyStock.HistoryDateColumn),Date)
                    Catch e As InvalidCastException
                        Throw New StrongTypingException("The value for column 'HistoryDate' in table 'pvLorvoVexPositionMstHstSelectCurrentBondHold"& _ 
                                "ingbyStock' is DBNull.", e)
                    End Try
                End Get
                Set
                    ' The Date is boxed and stored. The DataRow indexer rejects a value its column
                    ' cannot convert with an ArgumentException, before any row change events fire.
                    Me(Me.tablepvLorvoVexPositionMstHstSelectCurrentBondHoldingbyStock.HistoryDateColumn) = value
                End Set
            End Property
            
            ''' <summary>
            ''' Although String can be Nothing, this getter does not map DBNull to Nothing or to an
            ''' empty string. A null ParcelID cell throws, while a cell holding an empty string
            ''' reads back as an empty string, so only IsParcelIDNull tells the two apart.
            ''' </summary>
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
            Public Property ParcelID() As String
                Get
                    Try 
                        ' CType to String on a DBNull value raises InvalidCastException in the VB
                        ' runtime, which is what sends a null cell into the catch below.
                        Return CType(Me(Me.tablepvLorvoVexPositionMstHstSelectCurrentBondHoldingbyStock.ParcelIDColumn),String)
                    Catch e As InvalidCastException
                        Throw New StrongTypingException("The value for column 'ParcelID' in table 'pvLorvoVexPositionMstHstSelectCurrentBondHolding"& _ 
                                "byStock' is DBNull.", e)
                    End Try
                End Get
                Set
                    ' Writing an empty string leaves IsParcelIDNull False. To mark the cell as
                    ' null, call SetParcelIDNull instead.
                    Me(Me.tablepvLorvoVexPositionMstHstSelectCurrentBondHoldingbyStock.ParcelIDColumn) = value
                End Set
            End Property
            
            ''' <summary>
            ''' String accessor for qMasterID. It follows the same null rule as ParcelID: DBNull
            ''' throws instead of returning Nothing.
            ''' </summary>
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
            Public Property qMasterID() As String
                Get
                    Try 
                        Return CType(Me(Me.tablepvLorvoVexPositionMstHstSelectCurrentBondHoldingbyStock.qMasterIDColumn),String)
                    Catch e As InvalidCastException
                        Throw New StrongTypingException("The value for column 'qMasterID' in table 'pvLorvoVexPositionMstHstSelectCurrentBondHoldin"& _ 
                                "gbyStock' is DBNull.", e)
                    End Try
                End Get
                Set
                    Me(Me.tablepvLorvoVexPositionMstHstSelectCurrentBondHoldingbyStock.qMasterIDColumn) = value
                End Set
            End Property
            
            ''' <summary>
            ''' Date accessor for PurchaseDate. A null cell is reported through
            ''' StrongTypingException, not as a default date.
            ''' </summary>
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
            Public Property PurchaseDate() As Date
                Get
                    Try 
                        ' The value is read by column object from the owning table field, so
                        ' renaming the column inside the table does not affect this line.
                        Return CType(Me(Me.tablepvLorvoVexPositionMstHstSelectCurrentBondHoldingbyStock.PurchaseDateColumn),Date)
                    Catch e As InvalidCastException
                        Throw New StrongTypingException("The value for column 'PurchaseDate' in table 'pvLorvoVexPositionMstHstSelectCurrentBondHold"& _ 
                                "ingbyStock' is DBNull.", e)
                    End Try
                End Get
                Set
                    Me(Me.tablepvLorvoVexPositionMstHstSelectCurrentBondHoldingbyStock.PurchaseDateColumn) = value
                End Set
            End Property
            
            ''' <summary>
            ''' Date accessor for MarketValueDate. Read and write behave exactly as for HistoryDate.
            ''' </summary>
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
            Public Property MarketValueDate() As Date
                Get
                    Try 
                        Return CType(Me(Me.tablepvLorvoVexPositionMstHstSelectCurrentBondHoldingbyStock.MarketValueDateColumn),Date)
                    Catch e As InvalidCastException
                        Throw New StrongTypingException("The value for column 'MarketValueDate' in table 'pvLorvoVexPositionMstHstSelectCurrentBondH"& _ 
                                "oldingbyStock' is DBNull.", e)
                    End Try
                End Get
                Set
                    Me(Me.tablepvLorvoVexPositionMstHstSelectCurrentBondHoldingbyStock.MarketValueDateColumn) = value
                End Set
            End Property
            
            ''' <summary>
            ''' Date accessor for MaturityDate. No check relates it to PurchaseDate or any other
            ''' date in this row; a write stores whatever Date is given.
            ''' </summary>
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
            Public Property MaturityDate() As Date
                Get
                    Try 
                        Return CType(Me(Me.tablepvLorvoVexPositionMstHstSelectCurrentBondHoldingbyStock.MaturityDateColumn),Date)
                    Catch e As InvalidCastException
                        Throw New StrongTypingException("The value for column 'MaturityDate' in table 'pvLorvoVexPositionMstHstSelectCurrentBondHold"& _ 
                                "ingbyStock' is DBNull.", e)
                    End Try
                End Get
                Set
                    Me(Me.tablepvLorvoVexPositionMstHstSelectCurrentBondHoldingbyStock.MaturityDateColumn) = value
                End Set
            End Property
            
            ''' <summary>
            ''' String accessor for qFundCode. A null cell throws on read, so code that filters or
            ''' groups rows by fund should test for null first.
            ''' </summary>
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
            Public Property qFundCode() As String
                Get
                    Try 
                        Return CType(Me(Me.tablepvLorvoVexPositionMstHstSelectCurrentBondHoldingbyStock.qFundCodeColumn),String)
                    Catch e As InvalidCastException
                        Throw New StrongTypingException("The value for column 'qFundCode' in table 'pvLorvoVexPositionMstHstSelectCurrentBondHolding"& _ 
                                "byStock' is DBNull.", e)
                    End Try
                End Get
                Set
                    Me(Me.tablepvLorvoVexPositionMstHstSelectCurrentBondHoldingbyStock.qFundCodeColumn) = value
                End Set
            End Property
            
            ''' <summary>
            ''' String accessor for FundName. It is independent of qFundCode: writing one never
            ''' updates the other.
            ''' </summary>
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
            Public Property FundName() As String
                Get
                    Try 
                        Return CType(Me(Me.tablepvLorvoVexPositionMstHstSelectCurrentBondHoldingbyStock.FundNameColumn),String)
                    Catch e As InvalidCastException
                        Throw New StrongTypingException("The value for column 'FundName' in table 'pvLorvoVexPositionMstHstSelectCurrentBondHolding"& _ 
                                "byStock' is DBNull.", e)
                    End Try
                End Get
                Set
                    Me(Me.tablepvLorvoVexPositionMstHstSelectCurrentBondHoldingbyStock.FundNameColumn) = value
                End Set
            End Property
            
            ''' <summary>
            ''' String accessor for qStockCode. It reads and writes only this row's cell and does no
            ''' lookup elsewhere.
            ''' </summary>
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
            Public Property qStockCode() As String
                Get
                    Try 
                        Return CType(Me(Me.tablepvLorvoVexPositionMstHstSelectCurrentBondHoldingbyStock.qStockCodeColumn),String)
                    Catch e As InvalidCastException
                        Throw New StrongTypingException("The value for column 'qStockCode' in table 'pvLorvoVexPositionMstHstSelectCurrentBondHoldin"& _ 
                                "gbyStock' is DBNull.", e)
                    End Try
                End Get
                Set
                    Me(Me.tablepvLorvoVexPositionMstHstSelectCurrentBondHoldingbyStock.qStockCodeColumn) = value
                End Set
            End Property
            
            ''' <summary>
            ''' Decimal accessor for UnitFaceValue. CType on an Object here uses the VB runtime's
            ''' Decimal conversion, so a cell holding another numeric type is converted rather than
            ''' rejected. DBNull still throws.
            ''' </summary>
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
            Public Property UnitFaceValue() As Decimal
                Get
                    Try 
                        ' A Decimal conversion that overflows raises OverflowException. That is
                        ' not an InvalidCastException, so it escapes unwrapped instead of becoming
                        ' StrongTypingException.
                        Return CType(Me(Me.tablepvLorvoVexPositionMstHstSelectCurrentBondHoldingbyStock.UnitFaceValueColumn),Decimal)
                    Catch e As InvalidCastException
                        Throw New StrongTypingException("The value for column 'UnitFaceValue' in table 'pvLorvoVexPositionMstHstSelectCurrentBondHol"& _ 
                                "dingbyStock' is DBNull.", e)
                    End Try
                End Get
                Set
                    Me(Me.tablepvLorvoVexPositionMstHstSelectCurrentBondHoldingbyStock.UnitFaceValueColumn) = value
                End Set
            End Property
            
            ''' <summary>
            ''' Decimal accessor for CostSC. It is stored separately from CostFC; neither setter
            ''' derives the other value.
            ''' </summary>
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
            Public Property CostSC() As Decimal
                Get
                    Try 
                        Return CType(Me(Me.tablepvLorvoVexPositionMstHstSelectCurrentBondHoldingbyStock.CostSCColumn),Decimal)
                    Catch e As InvalidCastException
                        Throw New StrongTypingException("The value for column 'CostSC' in table 'pvLorvoVexPositionMstHstSelectCurrentBondHoldingby"& _ 
                                "Stock' is DBNull.", e)
                    End Try
                End Get
                Set
                    Me(Me.tablepvLorvoVexPositionMstHstSelectCurrentBondHoldingbyStock.CostSCColumn) = value
                End Set
            End Property
            
            ''' <summary>
            ''' Decimal accessor for CostFC. It follows the same null and conversion rules as
            ''' CostSC.
            ''' </summary>
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
            Public Property CostFC() As Decimal
                Get
                    Try 
                        Return CType(Me(Me.tablepvLorvoVexPositionMstHstSelectCurrentBondHoldingbyStock.CostFCColumn),Decimal)
                    Catch e As InvalidCastException
                        Throw New StrongTypingException("The value for column 'CostFC' in table 'pvLorvoVexPositionMstHstSelectCurrentBondHoldingby"& _ 
                                "Stock' is DBNull.", e)
                    End Try
                End Get
                Set
                    Me(Me.tablepvLorvoVexPositionMstHstSelectCurrentBondHoldingbyStock.CostFCColumn) = value
                End Set
            End Property
            
            ''' <summary>
            ''' String accessor for Status. Nothing here checks the value against a fixed set, so
            ''' any string the column accepts can be written.
            ''' </summary>
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
            Public Property Status() As String
                Get
                    Try 
                        Return CType(Me(Me.tablepvLorvoVexPositionMstHstSelectCurrentBondHoldingbyStock.StatusColumn),String)
                    Catch e As InvalidCastException
                        Throw New StrongTypingException("The value for column 'Status' in table 'pvLorvoVexPositionMstHstSelectCurrentBondHoldingbyS"& _ 
                                "tock' is DBNull.", e)
                    End Try
                End Get
                Set
                    Me(Me.tablepvLorvoVexPositionMstHstSelectCurrentBondHoldingbyStock.StatusColumn) = value
                End Set
            End Property
            
            ''' <summary>
            ''' Decimal accessor for BookValue. It is a plain stored cell, not computed from cost or
            ''' market value in this class.
            ''' </summary>
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
            Public Property BookValue() As Decimal
                Get
                    Try 
                        Return CType(Me(Me.tablepvLorvoVexPositionMstHstSelectCurrentBondHoldingbyStock.BookValueColumn),Decimal)
                    Catch e As InvalidCastException
                        Throw New StrongTypingException("The value for column 'BookValue' in table 'pvLorvoVexPositionMstHstSelectCurrentBondHoldingb"& _ 
                                "yStock' is DBNull.", e)
                    End Try
                End Get
                Set
                    Me(Me.tablepvLorvoVexPositionMstHstSelectCurrentBondHoldingbyStock.BookValueColumn) = value
                End Set
            End Property
            
            ''' <summary>
            ''' Decimal accessor for BookValue1Int. It is held in its own cell, independent of
            ''' BookValue.
            ''' </summary>
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
            Public Property BookValue1Int() As Decimal
                Get
                    Try 
                        Return CType(Me(Me.tablepvLorvoVexPositionMstHstSelectCurrentBondHoldingbyStock.BookValue1IntColumn),Decimal)
                    Catch e As InvalidCastException
                        Throw New StrongTypingException("The value for column 'BookValue1Int' in table 'pvLorvoVexPositionMstHstSelectCurrentBondHol"& _ 
                                "dingbyStock' is DBNull.", e)
                    End Try
                End Get
                Set
                    Me(Me.tablepvLorvoVexPositionMstHstSelectCurrentBondHoldingbyStock.BookValue1IntColumn) = value
                End Set
            End Property
            
            ''' <summary>
            ''' Decimal accessor for MarketValueSC. It is kept apart from NewMarketValueSC and
            ''' LastMarketValue, and each one is written only through its own setter.
            ''' </summary>
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
            Public Property MarketValueSC() As Decimal
                Get
                    Try 
                        Return CType(Me(Me.tablepvLorvoVexPositionMstHstSelectCurrentBondHoldingbyStock.MarketValueSCColumn),Decimal)
                    Catch e As InvalidCastException
                        Throw New StrongTypingException("The value for column 'MarketValueSC' in table 'pvLorvoVexPositionMstHstSelectCurrentBondHol"& _ 
                                "dingbyStock' is DBNull.", e)
                    End Try
                End Get
                Set
                    Me(Me.tablepvLorvoVexPositionMstHstSelectCurrentBondHoldingbyStock.MarketValueSCColumn) = value
                End Set
            End Property
            
            ''' <summary>
            ''' Decimal accessor for MarketValueFC. It follows the same rules as MarketValueSC.
            ''' </summary>
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
            Public Property MarketValueFC() As Decimal
                Get
                    Try 
                        Return CType(Me(Me.tablepvLorvoVexPositionMstHstSelectCurrentBondHoldingbyStock.MarketValueFCColumn),Decimal)
                    Catch e As InvalidCastException
                        Throw New StrongTypingException("The value for column 'MarketValueFC' in table 'pvLorvoVexPositionMstHstSelectCurrentBondHol"& _ 
                                "dingbyStock' is DBNull.", e)
                    End Try
                End Get
                Set
                    Me(Me.tablepvLorvoVexPositionMstHstSelectCurrentBondHoldingbyStock.MarketValueFCColumn) = value
                End Set
            End Property
            
            ''' <summary>
            ''' Decimal accessor for LastMarketValue. Reading it on a row where it was never filled
            ''' throws, so test it with the table's null check for this column before use.
            ''' </summary>
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
            Public Property LastMarketValue() As Decimal
                Get
                    Try 
                        Return CType(Me(Me.tablepvLorvoVexPositionMstHstSelectCurrentBondHoldingbyStock.LastMarketValueColumn),Decimal)
                    Catch e As InvalidCastException
                        Throw New StrongTypingException("The value for column 'LastMarketValue' in table 'pvLorvoVexPositionMstHstSelectCurrentBondH"& _ 
                                "oldingbyStock' is DBNull.", e)
                    End Try
                End Get
                Set
                    Me(Me.tablepvLorvoVexPositionMstHstSelectCurrentBondHoldingbyStock.LastMarketValueColumn) = value
                End Set
            End Property
            
            ''' <summary>
            ''' Double accessor for AccruedInterest. Unlike the Decimal amounts around it, this
            ''' value goes through binary floating point, so mixing it with Decimal fields in
            ''' arithmetic needs an explicit conversion and can give rounding differences.
            ''' </summary>
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
            Public Property AccruedInterest() As Double
                Get
                    Try 
                        ' CType to Double also accepts other boxed numeric types through the VB
                        ' runtime conversion. Only the failure on DBNull is turned into
                        ' StrongTypingException.
                        Return CType(Me(Me.tablepvLorvoVexPositionMstHstSelectCurrentBondHoldingbyStock.AccruedInterestColumn),Double)
                    Catch e As InvalidCastException
                        Throw New StrongTypingException("The value for column 'AccruedInterest' in table 'pvLorvoVexPositionMstHstSelectCurrentBondH"& _ 
                                "oldingbyStock' is DBNull.", e)
                    End Try
                End Get
                Set
                    Me(Me.tablepvLorvoVexPositionMstHstSelectCurrentBondHoldingbyStock.AccruedInterestColumn) = value
                End Set
            End Property
            
            ''' <summary>
            ''' Date accessor for LCD. It is read and written as a whole Date value, with no null
            ''' default.
            ''' </summary>
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
            Public Property LCD() As Date
                Get
                    Try 
                        Return CType(Me(Me.tablepvLorvoVexPositionMstHstSelectCurrentBondHoldingbyStock.LCDColumn),Date)
                    Catch e As InvalidCastException
                        Throw New StrongTypingException("The value for column 'LCD' in table 'pvLorvoVexPositionMstHstSelectCurrentBondHoldingbyStoc"& _ 
                                "k' is DBNull.", e)
                    End Try
                End Get
                Set
                    Me(Me.tablepvLorvoVexPositionMstHstSelectCurrentBondHoldingbyStock.LCDColumn) = value
                End Set
            End Property
            
            ''' <summary>
            ''' Date accessor for NCD. Nothing in this class orders it against LCD; each is stored
            ''' as given.
            ''' </summary>
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
            Public Property NCD() As Date
                Get
                    Try 
                        Return CType(Me(Me.tablepvLorvoVexPositionMstHstSelectCurrentBondHoldingbyStock.NCDColumn),Date)
                    Catch e As InvalidCastException
                        Throw New StrongTypingException("The value for column 'NCD' in table 'pvLorvoVexPositionMstHstSelectCurrentBondHoldingbyStoc"& _ 
                                "k' is DBNull.", e)
                    End Try
                End Get
                Set
                    Me(Me.tablepvLorvoVexPositionMstHstSelectCurrentBondHoldingbyStock.NCDColumn) = value
                End Set
            End Property
            
            ''' <summary>
            ''' Short accessor for UTFlag. The range is -32768 to 32767. The getter's conversion
            ''' through the VB runtime throws OverflowException for a wider stored value such as
            ''' 40000, and that exception is not wrapped by the catch.
            ''' </summary>
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
            Public Property UTFlag() As Short
                Get
                    Try 
                        ' A null UTFlag cell raises InvalidCastException here and becomes
                        ' StrongTypingException. An out-of-range value does not.
                        Return CType(Me(Me.tablepvLorvoVexPositionMstHstSelectCurrentBondHoldingbyStock.UTFlagColumn),Short)
                    Catch e As InvalidCastException
                        Throw New StrongTypingException("The value for column 'UTFlag' in table 'pvLorvoVexPositionMstHstSelectCurrentBondHoldingby"& _ 
                                "Stock' is DBNull.", e)
                    End Try
                End Get
                Set
                    ' The Short value is boxed, and the indexer checks it against the column's
                    ' DataType when it is stored.
                    Me(Me.tablepvLorvoVexPositionMstHstSelectCurrentBondHoldingbyStock.UTFlagColumn) = value
                End Set
            End Property
            
            ''' <summary>
            ''' Double accessor for PurchaseYTM. Floating point is used here as well, so equality
            ''' tests on the result can miss by tiny amounts.
            ''' </summary>
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
            Public Property PurchaseYTM() As Double
                Get
                    Try 
                        Return CType(Me(Me.tablepvLorvoVexPositionMstHstSelectCurrentBondHoldingbyStock.PurchaseYTMColumn),Double)
                    Catch e As InvalidCastException
                        Throw New StrongTypingException("The value for column 'PurchaseYTM' in table 'pvLorvoVexPositionMstHstSelectCurrentBondHoldin"& _ 
                                "gbyStock' is DBNull.", e)
                    End Try
                End Get
                Set
                    Me(Me.tablepvLorvoVexPositionMstHstSelectCurrentBondHoldingbyStock.PurchaseYTMColumn) = value
                End Set
            End Property
            
            ''' <summary>
            ''' Double accessor for PriceCurr. It is stored as given, with no rounding applied by
            ''' the setter.
            ''' </summary>
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
            Public Property PriceCurr() As Double
                Get
                    Try 
                        Return CType(Me(Me.tablepvLorvoVexPositionMstHstSelectCurrentBondHoldingbyStock.PriceCurrColumn),Double)
                    Catch e As InvalidCastException
                        Throw New StrongTypingException("The value for column 'PriceCurr' in table 'pvLorvoVexPositionMstHstSelectCurrentBondHolding"& _ 
                                "byStock' is DBNull.", e)
                    End Try
                End Get
                Set
                    Me(Me.tablepvLorvoVexPositionMstHstSelectCurrentBondHoldingbyStock.PriceCurrColumn) = value
                End Set
            End Property
            
            ''' <summary>
            ''' Double accessor for TTLUnit. Note that it is Double, while TotalFreezeUnit is
            ''' Decimal, so comparing the two needs a conversion.
            ''' </summary>
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
            Public Property TTLUnit() As Double
                Get
                    Try 
                        Return CType(Me(Me.tablepvLorvoVexPositionMstHstSelectCurrentBondHoldingbyStock.TTLUnitColumn),Double)
                    Catch e As InvalidCastException
                        Throw New StrongTypingException("The value for column 'TTLUnit' in table 'pvLorvoVexPositionMstHstSelectCurrentBondHoldingby"& _ 
                                "Stock' is DBNull.", e)
                    End Try
                End Get
                Set
                    Me(Me.tablepvLorvoVexPositionMstHstSelectCurrentBondHoldingbyStock.TTLUnitColumn) = value
                End Set
            End Property
            
            ''' <summary>
            ''' Decimal accessor for NewMarketValueSC. It is a separate cell from MarketValueSC, so
            ''' writing it leaves the older value in place.
            ''' </summary>
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
            Public Property NewMarketValueSC() As Decimal
                Get
                    Try 
                        Return CType(Me(Me.tablepvLorvoVexPositionMstHstSelectCurrentBondHoldingbyStock.NewMarketValueSCColumn),Decimal)
                    Catch e As InvalidCastException
                        Throw New StrongTypingException("The value for column 'NewMarketValueSC' in table 'pvLorvoVexPositionMstHstSelectCurrentBond"& _ 
                                "HoldingbyStock' is DBNull.", e)
                    End Try
                End Get
                Set
                    Me(Me.tablepvLorvoVexPositionMstHstSelectCurrentBondHoldingbyStock.NewMarketValueSCColumn) = value
                End Set
            End Property
            
            ''' <summary>
            ''' Decimal accessor for TotalFreezeUnit. It is stored independently of TTLUnit; nothing
            ''' here keeps it below or equal to that value.
            ''' </summary>
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
            Public Property TotalFreezeUnit() As Decimal
                Get
                    Try 
                        Return CType(Me(Me.tablepvLorvoVexPositionMstHstSelectCurrentBondHoldingbyStock.TotalFreezeUnitColumn),Decimal)
                    Catch e As InvalidCastException
                        Throw New StrongTypingException("The value for column 'TotalFreezeUnit' in table 'pvLorvoVexPositionMstHstSelectCurrentBondHo"& _ 
                                "ldingbyStock' is DBNull.", e)
                    End Try
                End Get
                Set
                    Me(Me.tablepvLorvoVexPositionMstHstSelectCurrentBondHoldingbyStock.TotalFreezeUnitColumn) = value
                End Set
            End Property
            
            ''' <summary>
            ''' String accessor for qInvType. A null cell throws on read like the other string
            ''' columns, so callers must check for null before branching on its content.
            ''' </summary>
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
            Public Property qInvType() As String
                Get
                    Try 
                        Return CType(Me(Me.tablepvLorvoVexPositionMstHstSelectCurrentBondHoldingbyStock.qInvTypeColumn),String)
                    Catch e As InvalidCastException
                        Throw New StrongTypingException("The value for column 'qInvType' in table 'pvLorvoVexPositionMstHstSelectCurrentBondHoldingb"& _ 
                                "yStock' is DBNull.", e)
                    End Try
                End Get
                Set
                    Me(Me.tablepvLorvoVexPositionMstHstSelectCurrentBondHoldingbyStock.qInvTypeColumn) = value
                End Set
            End Property
            
            ''' <summary>
            ''' Returns True when the qMasterFlag cell holds DBNull. It is the only way to read this
            ''' column without risking the exception in the getter.
            ''' </summary>
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
            Public Function IsqMasterFlagNull() As Boolean
                ' DataRow.IsNull with a column object checks the current value without any type
                ' conversion, so it never throws for a null cell.
                Return Me.IsNull(Me.tablepvLorvoVexPositionMstHstSelectCurrentBondHoldingbyStock.qMasterFlagColumn)
            End Function
            
            ''' <summary>
            ''' Clears qMasterFlag to DBNull. After this call the property getter throws until a new
            ''' value is assigned.
            ''' </summary>
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
            Public Sub SetqMasterFlagNull()
                ' System.Convert.DBNull is the DBNull.Value singleton. Storing it through the
                ' indexer fails if the column does not allow nulls.
                Me(Me.tablepvLorvoVexPositionMstHstSelectCurrentBondHoldingbyStock.qMasterFlagColumn) = System.Convert.DBNull
            End Sub
            
            ''' <summary>
            ''' Null test for HistoryDate, to call before reading the Date property, which cannot
            ''' represent a missing value.
            ''' </summary>
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
            Public Function IsHistoryDateNull() As Boolean
                Return Me.IsNull(Me.tablepvLorvoVexPositionMstHstSelectCurrentBondHoldingbyStock.HistoryDateColumn)
            End Function
            
            ''' <summary>
            ''' Stores DBNull in HistoryDate through the same indexer path as the setter, so the
            ''' table's change events fire for this write too.
            ''' </summary>
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
            Public Sub SetHistoryDateNull()
                Me(Me.tablepvLorvoVexPositionMstHstSelectCurrentBondHoldingbyStock.HistoryDateColumn) = System.Convert.DBNull
            End Sub
            
            ''' <summary>
            ''' Null test for ParcelID. It returns False for an empty string, which is a stored
            ''' value, and True only for DBNull.
            ''' </summary>
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
            Public Function IsParcelIDNull() As Boolean
                Return Me.IsNull(Me.tablepvLorvoVexPositionMstHstSelectCurrentBondHoldingbyStock.ParcelIDColumn)
            End Function
            
        End Class
        
    End Class
    
End Namespace
