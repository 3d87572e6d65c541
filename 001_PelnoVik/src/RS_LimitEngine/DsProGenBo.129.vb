' Gives typed, per-column access to the cells of two tables in the DsProGenBo DataSet, with one
' row class per table. Each row is built by its table through a DataRowBuilder. The second class's
' constructor stores that table, cast to its typed class, in a field that every property reads to
' reach its DataColumn, so no column is looked up by name. Getters read the boxed cell through the
' DataRow indexer and convert it with CType, and setters write back through the same indexer. Some
' getters turn an InvalidCastException, such as a DBNull cell raises, into StrongTypingException;
' the rest let it escape unchanged.
Option Strict Off
Option Explicit On

Imports System
Imports System.Data

Namespace RS_LimitEngine
Partial Public Class DsProGenBo
    Inherits DataSet
    
    Partial Public Class pLorvoVexPositionMstHstSelectCurCorpRow
        Inherits DataRow
        
        ''' <summary>
        ''' Every accessor of this row class gets its column object from the row's typed table
        ''' field, so each read or write is a direct column reference with no search by name.
        ''' DebuggerNonUserCodeAttribute makes the debugger step over these accessors instead of
        ''' into them.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property qFundCode() As String
            Get
                ' The indexer returns Object, and CType converts it to String at run time, which
                ' Option Strict Off permits. A DBNull cell cannot convert and raises
                ' InvalidCastException, which this getter does not catch. Test the cell with
                ' IsNull first when the column may be empty.
                Return CType(Me(Me.tablepLorvoVexPositionMstHstSelectCurCorp.qFundCodeColumn),String)
            End Get
            Set
                ' Assigning through the DataRow indexer checks the value against the column's
                ' DataType and the table's constraints and raises the table's ColumnChanging and
                ' ColumnChanged events. Between BeginEdit and EndEdit the value is held as the
                ' proposed version.
                Me(Me.tablepLorvoVexPositionMstHstSelectCurCorp.qFundCodeColumn) = value
            End Set
        End Property
        
        ''' <summary>
        ''' qStockCode and qFundCode are separate cells, so setting one leaves the other untouched
        ''' and nothing here keeps the two in step.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property qStockCode() As String
            Get
                ' Returns the stored String reference as it is. An empty string and DBNull are
                ' different cell states, and only DBNull makes this cast fail.
                Return CType(Me(Me.tablepLorvoVexPositionMstHstSelectCurCorp.qStockCodeColumn),String)
            End Get
            Set
                Me(Me.tablepLorvoVexPositionMstHstSelectCurCorp.qStockCodeColumn) = value
            End Set
        End Property
        
        ''' <summary>
        ''' UnitFaceValue is a Decimal, so a value such as 1000.00 keeps its exact decimal digits
        ''' rather than being rounded to binary as a Double would be.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property UnitFaceValue() As Decimal
            Get
                ' This unboxes the cell, so a stored 250.75D comes back as 250.75. A DBNull cell
                ' raises InvalidCastException to the caller.
                Return CType(Me(Me.tablepLorvoVexPositionMstHstSelectCurCorp.UnitFaceValueColumn),Decimal)
            End Get
            Set
                ' The Decimal argument is boxed before it reaches the indexer, and the row then
                ' checks it against the column's DataType.
                Me(Me.tablepLorvoVexPositionMstHstSelectCurCorp.UnitFaceValueColumn) = value
            End Set
        End Property
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property CostSC() As Decimal
            Get
                ' CostSC is read from its own cell. No conversion links it to CostFC, and each
                ' getter returns only what its cell holds.
                Return CType(Me(Me.tablepLorvoVexPositionMstHstSelectCurCorp.CostSCColumn),Decimal)
            End Get
            Set
                ' Writing CostSC changes that one column only and does not update CostFC or any
                ' other cell of the row.
                Me(Me.tablepLorvoVexPositionMstHstSelectCurCorp.CostSCColumn) = value
            End Set
        End Property
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property CostFC() As Decimal
            Get
                ' A DBNull cell here raises a bare InvalidCastException, unlike the Try-wrapped
                ' getters in the second row class, so callers that mix both classes must catch
                ' both exception types.
                Return CType(Me(Me.tablepLorvoVexPositionMstHstSelectCurCorp.CostFCColumn),Decimal)
            End Get
            Set
                Me(Me.tablepLorvoVexPositionMstHstSelectCurCorp.CostFCColumn) = value
            End Set
        End Property
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property qMasterID() As String
            Get
                ' The text comes back with no trimming or case change, so any padding stored in
                ' the cell is part of the value that comparisons see.
                Return CType(Me(Me.tablepLorvoVexPositionMstHstSelectCurCorp.qMasterIDColumn),String)
            End Get
            Set
                Me(Me.tablepLorvoVexPositionMstHstSelectCurCorp.qMasterIDColumn) = value
            End Set
        End Property
    End Class
    
    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    Partial Public Class pvLorvoVexPositionMstHstSelectCurrentIRSHoldingbyStockRow
        Inherits DataRow
        
        ''' <summary>
        ''' Only code in this assembly can call this constructor. A DataTable creates its rows by
        ''' passing a DataRowBuilder, so rows of this class come from their table rather than from
        ''' New elsewhere.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Friend Sub New(ByVal rb As DataRowBuilder)
            ' The base constructor attaches the row to its table, so Me.Table is only available
            ' after this call and the next line has to follow it.
            MyBase.New(rb)
            ' Caching the typed table here lets every property below reach its column as a field.
            ' The cast raises InvalidCastException if the builder belongs to a table of another
            ' class. Without this line the field stays Nothing, and every accessor would raise
            ' NullReferenceException.
            Me.tablepvLorvoVexPositionMstHstSelectCurrentIRSHoldingbyStock = CType(Me.Table,pvLorvoVexPositionMstHstSelectCurrentIRSHoldingbyStockDataTable)
        End Sub
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property qMasterFlag() As Integer
            Get
                ' A boxed Integer such as 1 returns 1. The getter has no Try, so a DBNull flag
                ' surfaces as InvalidCastException rather than as 0.
                Return CType(Me(Me.tablepvLorvoVexPositionMstHstSelectCurrentIRSHoldingbyStock.qMasterFlagColumn),Integer)
            End Get
            Set
                Me(Me.tablepvLorvoVexPositionMstHstSelectCurrentIRSHoldingbyStock.qMasterFlagColumn) = value
            End Set
        End Property
        
        ''' <summary>
        ''' Date cells convert with CType. A DBNull cell raises InvalidCastException, so a missing
        ''' date never comes back from this getter as Date.MinValue.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property HistoryDate() As Date
            Get
                Return CType(Me(Me.tablepvLorvoVexPositionMstHstSelectCurrentIRSHoldingbyStock.HistoryDateColumn),Date)
            End Get
            Set
                Me(Me.tablepvLorvoVexPositionMstHstSelectCurrentIRSHoldingbyStock.HistoryDateColumn) = value
            End Set
        End Property
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property ParcelID() As String
            Get
                ' The text cell is read without a Try, so callers see InvalidCastException when
                ' ParcelID is DBNull.
                Return CType(Me(Me.tablepvLorvoVexPositionMstHstSelectCurrentIRSHoldingbyStock.ParcelIDColumn),String)
            End Get
            Set
                Me(Me.tablepvLorvoVexPositionMstHstSelectCurrentIRSHoldingbyStock.ParcelIDColumn) = value
            End Set
        End Property
        
        ''' <summary>
        ''' This has the same name as the first row class's qMasterID, but it reads a column of a
        ''' different table through a different field, so the two never share a cell.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property qMasterID() As String
            Get
                Return CType(Me(Me.tablepvLorvoVexPositionMstHstSelectCurrentIRSHoldingbyStock.qMasterIDColumn),String)
            End Get
            Set
                Me(Me.tablepvLorvoVexPositionMstHstSelectCurrentIRSHoldingbyStock.qMasterIDColumn) = value
            End Set
        End Property
        
        ''' <summary>
        ''' PurchaseDate, MarketValueDate and MaturityDate are read independently. Nothing here
        ''' checks their order, and for example a PurchaseDate later than MaturityDate is returned
        ''' exactly as stored.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property PurchaseDate() As Date
            Get
                Return CType(Me(Me.tablepvLorvoVexPositionMstHstSelectCurrentIRSHoldingbyStock.PurchaseDateColumn),Date)
            End Get
            Set
                Me(Me.tablepvLorvoVexPositionMstHstSelectCurrentIRSHoldingbyStock.PurchaseDateColumn) = value
            End Set
        End Property
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property MarketValueDate() As Date
            Get
                Return CType(Me(Me.tablepvLorvoVexPositionMstHstSelectCurrentIRSHoldingbyStock.MarketValueDateColumn),Date)
            End Get
            Set
                Me(Me.tablepvLorvoVexPositionMstHstSelectCurrentIRSHoldingbyStock.MarketValueDateColumn) = value
            End Set
        End Property
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property MaturityDate() As Date
            Get
                ' Writing MaturityDate has no effect on the other date cells of this row.
                Return CType(Me(Me.tablepvLorvoVexPositionMstHstSelectCurrentIRSHoldingbyStock.MaturityDateColumn),Date)
            End Get
            Set
                Me(Me.tablepvLorvoVexPositionMstHstSelectCurrentIRSHoldingbyStock.MaturityDateColumn) = value
            End Set
        End Property
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property qFundCode() As String
            Get
                ' This is read through this row's own table field, so it returns this table's
                ' qFundCode even when the first row class holds a row with the same code.
                Return CType(Me(Me.tablepvLorvoVexPositionMstHstSelectCurrentIRSHoldingbyStock.qFundCodeColumn),String)
            End Get
            Set
                Me(Me.tablepvLorvoVexPositionMstHstSelectCurrentIRSHoldingbyStock.qFundCodeColumn) = value
            End Set
        End Property
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property FundName() As String
            Get
                ' The text comes back exactly as stored. A DBNull name raises InvalidCastException
                ' instead of giving an empty string.
                Return CType(Me(Me.tablepvLorvoVexPositionMstHstSelectCurrentIRSHoldingbyStock.FundNameColumn),String)
            End Get
            Set
                Me(Me.tablepvLorvoVexPositionMstHstSelectCurrentIRSHoldingbyStock.FundNameColumn) = value
            End Set
        End Property
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property qStockCode() As String
            Get
                Return CType(Me(Me.tablepvLorvoVexPositionMstHstSelectCurrentIRSHoldingbyStock.qStockCodeColumn),String)
            End Get
            Set
                Me(Me.tablepvLorvoVexPositionMstHstSelectCurrentIRSHoldingbyStock.qStockCodeColumn) = value
            End Set
        End Property
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property UnitFaceValue() As Decimal
            Get
                ' This is a Decimal cell separate from the first row class's UnitFaceValue. Each
                ' class's accessors touch only their own table.
                Return CType(Me(Me.tablepvLorvoVexPositionMstHstSelectCurrentIRSHoldingbyStock.UnitFaceValueColumn),Decimal)
            End Get
            Set
                Me(Me.tablepvLorvoVexPositionMstHstSelectCurrentIRSHoldingbyStock.UnitFaceValueColumn) = value
            End Set
        End Property
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property CostSC() As Decimal
            Get
                ' CostSC and CostFC below are independent Decimal cells, and neither getter
                ' derives its result from the other.
                Return CType(Me(Me.tablepvLorvoVexPositionMstHstSelectCurrentIRSHoldingbyStock.CostSCColumn),Decimal)
            End Get
            Set
                Me(Me.tablepvLorvoVexPositionMstHstSelectCurrentIRSHoldingbyStock.CostSCColumn) = value
            End Set
        End Property
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property CostFC() As Decimal
            Get
                Return CType(Me(Me.tablepvLorvoVexPositionMstHstSelectCurrentIRSHoldingbyStock.CostFCColumn),Decimal)
            End Get
            Set
                Me(Me.tablepvLorvoVexPositionMstHstSelectCurrentIRSHoldingbyStock.CostFCColumn) = value
            End Set
        End Property
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property Status() As String
            Get
                ' Status is returned as raw text. Neither get nor set checks it against a list of
                ' allowed values.
                Return CType(Me(Me.tablepvLorvoVexPositionMstHstSelectCurrentIRSHoldingbyStock.StatusColumn),String)
            End Get
            Set
                Me(Me.tablepvLorvoVexPositionMstHstSelectCurrentIRSHoldingbyStock.StatusColumn) = value
            End Set
        End Property
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property BookValue() As Decimal
            Get
                ' BookValue is read as stored. It is not recomputed from cost or market cells on
                ' access.
                Return CType(Me(Me.tablepvLorvoVexPositionMstHstSelectCurrentIRSHoldingbyStock.BookValueColumn),Decimal)
            End Get
            Set
                Me(Me.tablepvLorvoVexPositionMstHstSelectCurrentIRSHoldingbyStock.BookValueColumn) = value
            End Set
        End Property
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property BookValue1Int() As Decimal
            Get
                ' BookValue1Int is a Decimal cell of its own, not calculated from BookValue.
                ' Setting either one leaves the other unchanged.
                Return CType(Me(Me.tablepvLorvoVexPositionMstHstSelectCurrentIRSHoldingbyStock.BookValue1IntColumn),Decimal)
            End Get
            Set
                Me(Me.tablepvLorvoVexPositionMstHstSelectCurrentIRSHoldingbyStock.BookValue1IntColumn) = value
            End Set
        End Property
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property MarketValueSC() As Decimal
            Get
                ' MarketValueSC and MarketValueFC are stored side by side. No rate is applied
                ' between them here, and each getter returns its own cell.
                Return CType(Me(Me.tablepvLorvoVexPositionMstHstSelectCurrentIRSHoldingbyStock.MarketValueSCColumn),Decimal)
            End Get
            Set
                Me(Me.tablepvLorvoVexPositionMstHstSelectCurrentIRSHoldingbyStock.MarketValueSCColumn) = value
            End Set
        End Property
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property MarketValueFC() As Decimal
            Get
                Return CType(Me(Me.tablepvLorvoVexPositionMstHstSelectCurrentIRSHoldingbyStock.MarketValueFCColumn),Decimal)
            End Get
            Set
                Me(Me.tablepvLorvoVexPositionMstHstSelectCurrentIRSHoldingbyStock.MarketValueFCColumn) = value
            End Set
        End Property
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property LastMarketValue() As Decimal
            Get
                ' A stored 0D comes back as 0, while a DBNull cell throws. Callers can tell a zero
                ' value from a missing one only by testing IsNull first.
                Return CType(Me(Me.tablepvLorvoVexPositionMstHstSelectCurrentIRSHoldingbyStock.LastMarketValueColumn),Decimal)
            End Get
            Set
                Me(Me.tablepvLorvoVexPositionMstHstSelectCurrentIRSHoldingbyStock.LastMarketValueColumn) = value
            End Set
        End Property
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property AccruedInterest() As Decimal
            Get
                ' AccruedInterest is read as stored. Nothing in this getter derives it from the
                ' LCD, NCD or rate cells of the row.
                Return CType(Me(Me.tablepvLorvoVexPositionMstHstSelectCurrentIRSHoldingbyStock.AccruedInterestColumn),Decimal)
            End Get
            Set
                Me(Me.tablepvLorvoVexPositionMstHstSelectCurrentIRSHoldingbyStock.AccruedInterestColumn) = value
            End Set
        End Property
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property LCD() As Date
            Get
                ' LCD and NCD are separate Date cells, and neither getter computes one from the
                ' other.
                Return CType(Me(Me.tablepvLorvoVexPositionMstHstSelectCurrentIRSHoldingbyStock.LCDColumn),Date)
            End Get
            Set
                Me(Me.tablepvLorvoVexPositionMstHstSelectCurrentIRSHoldingbyStock.LCDColumn) = value
            End Set
        End Property
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property NCD() As Date
            Get
                Return CType(Me(Me.tablepvLorvoVexPositionMstHstSelectCurrentIRSHoldingbyStock.NCDColumn),Date)
            End Get
            Set
                Me(Me.tablepvLorvoVexPositionMstHstSelectCurrentIRSHoldingbyStock.NCDColumn) = value
            End Set
        End Property
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property UTFlag() As Short
            Get
                ' The setter takes a Short, so out-of-range numbers are stopped by the parameter
                ' type before they reach the indexer. For example, assigning 1 stores a boxed
                ' Int16 1.
                Return CType(Me(Me.tablepvLorvoVexPositionMstHstSelectCurrentIRSHoldingbyStock.UTFlagColumn),Short)
            End Get
            Set
                Me(Me.tablepvLorvoVexPositionMstHstSelectCurrentIRSHoldingbyStock.UTFlagColumn) = value
            End Set
        End Property
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property PurchaseYTM() As Double
            Get
                ' This is a Double, unlike the Decimal amounts, so binary rounding applies and 0.1
                ' is held as the nearest Double value.
                Return CType(Me(Me.tablepvLorvoVexPositionMstHstSelectCurrentIRSHoldingbyStock.PurchaseYTMColumn),Double)
            End Get
            Set
                Me(Me.tablepvLorvoVexPositionMstHstSelectCurrentIRSHoldingbyStock.PurchaseYTMColumn) = value
            End Set
        End Property
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property PriceCurr() As Double
            Get
                ' PriceCurr is read as a Double with no Try, so DBNull escapes as
                ' InvalidCastException.
                Return CType(Me(Me.tablepvLorvoVexPositionMstHstSelectCurrentIRSHoldingbyStock.PriceCurrColumn),Double)
            End Get
            Set
                Me(Me.tablepvLorvoVexPositionMstHstSelectCurrentIRSHoldingbyStock.PriceCurrColumn) = value
            End Set
        End Property
        
        ''' <summary>
        ''' Frequency is one of the columns that may hold DBNull. Reading it then throws
        ''' StrongTypingException instead of returning 0. Test
        ''' Me.IsNull(tablepvLorvoVexPositionMstHstSelectCurrentIRSHoldingbyStock.FrequencyColumn)
        ''' first when a row may lack it. This setter takes an Integer, so it always stores a value
        ''' and cannot put DBNull back.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property Frequency() As Integer
            Get
                ' The Try covers only the read and the cast. An exception from the indexer other
                ' than InvalidCastException passes through unwrapped.
                Try 
                    Return CType(Me(Me.tablepvLorvoVexPositionMstHstSelectCurrentIRSHoldingbyStock.FrequencyColumn),Integer)
                Catch e As InvalidCastException
                    ' Rethrowing with e as the inner exception keeps the original cast failure and
                    ' its stack trace. Callers still only need to catch the single
                    ' StrongTypingException type.
                    Throw New StrongTypingException("The value for column 'Frequency' in table 'pvLorvoVexPositionMstHstSelectCurrentIRSHold"& _ 
                            "ingbyStock' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablepvLorvoVexPositionMstHstSelectCurrentIRSHoldingbyStock.FrequencyColumn) = value
            End Set
        End Property
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property DayCountBasis() As Integer
            Get
                ' For a row whose DayCountBasis cell is DBNull, CType fails and the catch builds a
                ' StrongTypingException that names the column, with the original
                ' InvalidCastException as its InnerException.
                Try 
                    Return CType(Me(Me.tablepvLorvoVexPositionMstHstSelectCurrentIRSHoldingbyStock.DayCountBasisColumn),Integer)
                Catch e As InvalidCastException
                    Throw New StrongTypingException("The value for column 'DayCountBasis' in table 'pvLorvoVexPositionMstHstSelectCurrentIRS"& _ 
                            "HoldingbyStock' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablepvLorvoVexPositionMstHstSelectCurrentIRSHoldingbyStock.DayCountBasisColumn) = value
            End Set
        End Property
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property FixedRate() As Double
            Get
                ' A stored 0.0525 returns 0.0525. A DBNull cell yields StrongTypingException, and
                ' the getter does not return 0.
                Try 
                    Return CType(Me(Me.tablepvLorvoVexPositionMstHstSelectCurrentIRSHoldingbyStock.FixedRateColumn),Double)
                Catch e As InvalidCastException
                    Throw New StrongTypingException("The value for column 'FixedRate' in table 'pvLorvoVexPositionMstHstSelectCurrentIRSHold"& _ 
                            "ingbyStock' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablepvLorvoVexPositionMstHstSelectCurrentIRSHoldingbyStock.FixedRateColumn) = value
            End Set
        End Property
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property ValueYTM() As Double
            Get
                ' ValueYTM has no Try, unlike FixedRate above, so a DBNull cell escapes as
                ' InvalidCastException. A caller that catches only StrongTypingException would not
                ' catch it.
                Return CType(Me(Me.tablepvLorvoVexPositionMstHstSelectCurrentIRSHoldingbyStock.ValueYTMColumn),Double)
            End Get
            Set
                Me(Me.tablepvLorvoVexPositionMstHstSelectCurrentIRSHoldingbyStock.ValueYTMColumn) = value
            End Set
        End Property
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property fRefPrice() As Double
            Get
                ' This is the same unwrapped pattern as ValueYTM: a DBNull reference price reaches
                ' the caller as InvalidCastException.
                Return CType(Me(Me.tablepvLorvoVexPositionMstHstSelectCurrentIRSHoldingbyStock.fRefPriceColumn),Double)
            End Get
            Set
                Me(Me.tablepvLorvoVexPositionMstHstSelectCurrentIRSHoldingbyStock.fRefPriceColumn) = value
            End Set
        End Property
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property WSPrice() As Double
            Get
                ' WSPrice is wrapped in Try, so a missing price is reported as
                ' StrongTypingException that names WSPrice.
                Try 
                    Return CType(Me(Me.tablepvLorvoVexPositionMstHstSelectCurrentIRSHoldingbyStock.WSPriceColumn),Double)
                Catch e As InvalidCastException
                    Throw New StrongTypingException("The value for column 'WSPrice' in table 'pvLorvoVexPositionMstHstSelectCurrentIRSHoldin"& _ 
                            "gbyStock' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablepvLorvoVexPositionMstHstSelectCurrentIRSHoldingbyStock.WSPriceColumn) = value
            End Set
        End Property
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property ValCode() As String
            Get
                ' This String getter is wrapped in Try, so a DBNull cell raises
                ' StrongTypingException rather than returning Nothing or an empty string.
                Try 
                    Return CType(Me(Me.tablepvLorvoVexPositionMstHstSelectCurrentIRSHoldingbyStock.ValCodeColumn),String)
                Catch e As InvalidCastException
                    Throw New StrongTypingException("The value for column 'ValCode' in table 'pvLorvoVexPositionMstHstSelectCurrentIRSHolding"& _ 
                            "byStock' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablepvLorvoVexPositionMstHstSelectCurrentIRSHoldingbyStock.ValCodeColumn) = value
            End Set
        End Property
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property FloatIndex() As String
            Get
                ' FloatIndex follows the same wrapped pattern as ValCode. Test IsNull on
                ' FloatIndexColumn before reading rows that may lack it.
                Try 
                    Return CType(Me(Me.tablepvLorvoVexPositionMstHstSelectCurrentIRSHoldingbyStock.FloatIndexColumn),String)
                Catch e As InvalidCastException
                    Throw New StrongTypingException("The value for column 'FloatIndex' in table 'pvLorvoVexPositionMstHstSelectCurrentIRSHold"& _ 
                            "ingbyStock' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablepvLorvoVexPositionMstHstSelectCurrentIRSHoldingbyStock.FloatIndexColumn) = value
            End Set
        End Property
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property SecFixedRate() As Double
            Get
                ' SecFixedRate is read separately from FixedRate. The two getters share only the
                ' same DBNull handling, not a value.
                Try 
                    Return CType(Me(Me.tablepvLorvoVexPositionMstHstSelectCurrentIRSHoldingbyStock.SecFixedRateColumn),Double)
                Catch e As InvalidCastException
                    Throw New StrongTypingException("The value for column 'SecFixedRate' in table 'pvLorvoVexPositionMstHstSelectCurrentIRSHol"& _ 
                            "dingbyStock' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablepvLorvoVexPositionMstHstSelectCurrentIRSHoldingbyStock.SecFixedRateColumn) = value
            End Set
        End Property
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property SecFloatIndex() As String
            Get
                ' SecFloatIndex has its own cell, and writing it leaves FloatIndex unchanged.
                Try 
                    Return CType(Me(Me.tablepvLorvoVexPositionMstHstSelectCurrentIRSHoldingbyStock.SecFloatIndexColumn),String)
                Catch e As InvalidCastException
                    Throw New StrongTypingException("The value for column 'SecFloatIndex' in table 'pvLorvoVexPositionMstHstSelectCurrentIRSHo"& _ 
                            "ldingbyStock' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablepvLorvoVexPositionMstHstSelectCurrentIRSHoldingbyStock.SecFloatIndexColumn) = value
            End Set
        End Property
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property SecondPrincipal() As Decimal
            Get
                ' This Decimal getter is wrapped in Try. A stored 0D returns 0, and only DBNull
                ' leads to StrongTypingException.
                Try 
                    Return CType(Me(Me.tablepvLorvoVexPositionMstHstSelectCurrentIRSHoldingbyStock.SecondPrincipalColumn),Decimal)
                Catch e As InvalidCastException
                    Throw New StrongTypingException("The value for column 'SecondPrincipal' in table 'pvLorvoVexPositionMstHstSelectCurrentIRSH"& _ 
                            "oldingbyStock' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablepvLorvoVexPositionMstHstSelectCurrentIRSHoldingbyStock.SecondPrincipalColumn) = value
            End Set
        End Property
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property DerType() As String
            Get
                ' DerType is returned as raw text with no check of allowed values. DBNull is
                ' reported as StrongTypingException.
                Try 
                    Return CType(Me(Me.tablepvLorvoVexPositionMstHstSelectCurrentIRSHoldingbyStock.DerTypeColumn),String)
                Catch e As InvalidCastException
                    Throw New StrongTypingException("The value for column 'DerType' in table 'pvLorvoVexPositionMstHstSelectCurrentIRSHoldingb"& _ 
                            "yStock' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablepvLorvoVexPositionMstHstSelectCurrentIRSHoldingbyStock.DerTypeColumn) = value
            End Set
        End Property
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property SwapExRate() As Double
            Get
                ' SwapExRate is read as a Double with the same Try wrapping as the other nullable
                ' cells of this row.
                Try 
                    Return CType(Me(Me.tablepvLorvoVexPositionMstHstSelectCurrentIRSHoldingbyStock.SwapExRateColumn),Double)
                Catch e As InvalidCastException
                    Throw New StrongTypingException("The value for column 'SwapExRate' in table 'pvLorvoVexPositionMstHstSelectCurrentIRSHold"& _ 
                            "ingbyStock' is DBNull.", e)
                End Try
            End Get
            Set
                ' The Double is stored as given, with no check against the other rate cells of the
                ' row.
                Me(Me.tablepvLorvoVexPositionMstHstSelectCurrentIRSHoldingbyStock.SwapExRateColumn) = value
            End Set
        End Property
        
    End Class
    
End Class
End Namespace
