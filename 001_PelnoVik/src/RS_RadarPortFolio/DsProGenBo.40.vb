' Typed row wrappers over two tables of the DsProGenBo DataSet that turn untyped DataRow cells
' into Integer, Date, String, Decimal, Double and Short values. Every accessor finds its cell
' through a private reference to the row's typed table and a column object that table exposes, so
' a row is only usable inside its matching table class. The first row class tests columns for
' DBNull and writes DBNull into them. The second wraps each column in a property whose getter
' casts the cell and turns a failed cast into a StrongTypingException naming the column and table,
' and whose setter writes back through the DataRow indexer. Because a DBNull cell makes the typed
' getter throw, callers that may meet empty cells should test the column with IsNull before
' reading it.
Option Strict Off
Option Explicit On

Imports System
Imports System.Data

Namespace RS_RadarPortFolio
Partial Public Class DsProGenBo
    Inherits DataSet
    
    Partial Public Class pvLorvoVexPositionMstHstGetFWDHoldingForMaturityRow
        Inherits DataRow
        
        ''' <summary>
        ''' Typed table this row belongs to. Each Is...Null and Set...Null method below reads a
        ''' column object from it, so it must refer to the row's own table before any of them runs,
        ''' or the lookup fails or points at the wrong column.
        ''' </summary>
        Private tablepvLorvoVexPositionMstHstGetFWDHoldingForMaturity As pvLorvoVexPositionMstHstGetFWDHoldingForMaturityDataTable
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Sub SetqCPCodeNull()
            ' Convert.DBNull is the DBNull.Value singleton. Writing it through the indexer raises
            ' the table's column-change events and counts as an edit, so an Unchanged row becomes
            ' Modified and a later AcceptChanges or adapter update sees the cleared value.
            Me(Me.tablepvLorvoVexPositionMstHstGetFWDHoldingForMaturity.qCPCodeColumn) = System.Convert.DBNull
        End Sub
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Function IsqCurrencyPairNull() As Boolean
            ' DataRow.IsNull is True only when the cell holds DBNull. An empty string or a zero
            ' stored in the column gives False, so it cannot stand in for a value check.
            Return Me.IsNull(Me.tablepvLorvoVexPositionMstHstGetFWDHoldingForMaturity.qCurrencyPairColumn)
        End Function
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Sub SetqCurrencyPairNull()
            ' After this call, IsqCurrencyPairNull returns True for the same row until another
            ' value is written into the column.
            Me(Me.tablepvLorvoVexPositionMstHstGetFWDHoldingForMaturity.qCurrencyPairColumn) = System.Convert.DBNull
        End Sub
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Function IsqDerTypeNull() As Boolean
            ' Reports whether qDerType holds DBNull. A freshly added row gives True here unless
            ' the column has a default value or one was assigned.
            Return Me.IsNull(Me.tablepvLorvoVexPositionMstHstGetFWDHoldingForMaturity.qDerTypeColumn)
        End Function
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Sub SetqDerTypeNull()
            ' Clears qDerType to DBNull. The indexer rejects this with an exception if the
            ' column's AllowDBNull is False, so the call only succeeds on nullable columns.
            Me(Me.tablepvLorvoVexPositionMstHstGetFWDHoldingForMaturity.qDerTypeColumn) = System.Convert.DBNull
        End Sub
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Function IsFixingPriceNull() As Boolean
            ' Test FixingPrice with this before reading it as a number, because a cast of DBNull
            ' to a numeric type raises InvalidCastException.
            Return Me.IsNull(Me.tablepvLorvoVexPositionMstHstGetFWDHoldingForMaturity.FixingPriceColumn)
        End Function
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Sub SetFixingPriceNull()
            ' Stores DBNull in FixingPrice rather than zero, so later readers can tell a missing
            ' price apart from a price of 0 by calling IsFixingPriceNull.
            Me(Me.tablepvLorvoVexPositionMstHstGetFWDHoldingForMaturity.FixingPriceColumn) = System.Convert.DBNull
        End Sub
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Function IsiCalcMethodNull() As Boolean
            ' True when iCalcMethod has no value. This is the only null test for the column shown
            ' here, and it should come before any numeric read of the cell.
            Return Me.IsNull(Me.tablepvLorvoVexPositionMstHstGetFWDHoldingForMaturity.iCalcMethodColumn)
        End Function
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Sub SetiCalcMethodNull()
            ' Sets iCalcMethod to DBNull through the indexer, firing the same change events and
            ' row-state change as an ordinary assignment.
            Me(Me.tablepvLorvoVexPositionMstHstGetFWDHoldingForMaturity.iCalcMethodColumn) = System.Convert.DBNull
        End Sub
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Function IsValCodeNull() As Boolean
            ' Null test for ValCode, going through the cached table's ValCodeColumn rather than
            ' looking the column up by name, so renaming the column in the table class does not
            ' break it.
            Return Me.IsNull(Me.tablepvLorvoVexPositionMstHstGetFWDHoldingForMaturity.ValCodeColumn)
        End Function
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Sub SetValCodeNull()
            ' Writes DBNull into ValCode. Like every Set...Null here, it has no effect on other
            ' columns of the row.
            Me(Me.tablepvLorvoVexPositionMstHstGetFWDHoldingForMaturity.ValCodeColumn) = System.Convert.DBNull
        End Sub
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Function IsReferenceNoNull() As Boolean
            ' Returns True when ReferenceNo is DBNull. A row read from a query result whose field
            ' was NULL in the source arrives with DBNull here.
            Return Me.IsNull(Me.tablepvLorvoVexPositionMstHstGetFWDHoldingForMaturity.ReferenceNoColumn)
        End Function
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Sub SetReferenceNoNull()
            ' Empties ReferenceNo by storing DBNull. If the row is inside BeginEdit, the change
            ' stays proposed until EndEdit or is undone by CancelEdit.
            Me(Me.tablepvLorvoVexPositionMstHstGetFWDHoldingForMaturity.ReferenceNoColumn) = System.Convert.DBNull
        End Sub
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Function IsqVoucherIDNull() As Boolean
            ' Null test for qVoucherID. It reads the current version of the cell, so a value
            ' proposed during an open edit is what it sees.
            Return Me.IsNull(Me.tablepvLorvoVexPositionMstHstGetFWDHoldingForMaturity.qVoucherIDColumn)
        End Function
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Sub SetqVoucherIDNull()
            ' Clears qVoucherID to DBNull. Together with IsqVoucherIDNull it gives a round trip:
            ' after this call the test returns True.
            Me(Me.tablepvLorvoVexPositionMstHstGetFWDHoldingForMaturity.qVoucherIDColumn) = System.Convert.DBNull
        End Sub
    End Class
    
    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    Partial Public Class pvLorvoVexPositionMstHstSelectCurrentBondHoldingbyStockFundRow
        Inherits DataRow
        
        ''' <summary>
        ''' Typed table for the bond-holding rows, cached once so that each property below reaches
        ''' its column object without casting Me.Table again on every read or write.
        ''' </summary>
        Private tablepvLorvoVexPositionMstHstSelectCurrentBondHoldingbyStockFund As pvLorvoVexPositionMstHstSelectCurrentBondHoldingbyStockFundDataTable
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Friend Sub New(ByVal rb As DataRowBuilder)
            ' DataRowBuilder can only be supplied by the DataTable itself when it creates a row,
            ' for example through NewRow or while filling. The Friend scope keeps other assemblies
            ' from calling this constructor.
            MyBase.New(rb)
            ' Casts the owning table to its typed class. If the builder came from a table of any
            ' other class, this raises InvalidCastException and no row is created, which
            ' guarantees the field is never of the wrong class afterwards.
            Me.tablepvLorvoVexPositionMstHstSelectCurrentBondHoldingbyStockFund = CType(Me.Table,pvLorvoVexPositionMstHstSelectCurrentBondHoldingbyStockFundDataTable)
        End Sub
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Property qMasterFlag() As Integer
            Get
                ' With Option Strict Off, CType from Object uses the runtime conversion rules. A
                ' boxed Integer 1 in the cell returns 1, while DBNull cannot convert and throws
                ' InvalidCastException, which the handler below catches.
                Try 
                    Return CType(Me(Me.tablepvLorvoVexPositionMstHstSelectCurrentBondHoldingbyStockFund.qMasterFlagColumn),Integer)
                Catch e As InvalidCastException
                    ' Wraps the cast failure in a StrongTypingException and keeps the original
                    ' exception as InnerException, so a caller sees which column and table were
                    ' empty. For example, reading qMasterFlag on a row whose flag is DBNull ends
                    ' here.
                    Throw New StrongTypingException("The value for column 'qMasterFlag' in table 'pvLorvoVexPositionMstHstSelectCu"& _ 
                            "rrentBondHoldingbyStockFund' is DBNull.", e)
                End Try
            End Get
            Set
                ' The setter hands the Integer to the DataRow indexer, which checks it against the
                ' column's DataType, ReadOnly flag and constraints, and raises column-change
                ' events before storing it.
                Me(Me.tablepvLorvoVexPositionMstHstSelectCurrentBondHoldingbyStockFund.qMasterFlagColumn) = value
            End Set
        End Property
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Property HistoryDate() As Date
            Get
                Try 
                    ' Converts the cell to Date. A DBNull cell cannot convert, so the read goes to
                    ' the handler below instead of returning a default date.
                    Return CType(Me(Me.tablepvLorvoVexPositionMstHstSelectCurrentBondHoldingbyStockFund.HistoryDateColumn),Date)
                Catch e As InvalidCastException
                    ' The message literal is split across two lines and joined with &, so the
                    ' complete table name only exists at run time. Search logs for the unsplit
                    ' name pvLorvoVexPositionMstHstSelectCurrentBondHoldingbyStockFund.
                    Throw New StrongTypingException("The value for column 'HistoryDate' in table 'pvLorvoVexPositionMstHstSelectCur"& _ 
                            "rentBondHoldingbyStockFund' is DBNull.", e)
                End Try
            End Get
            Set
                ' Stores the Date in HistoryDate through the indexer. Assigning DateTime.MinValue
                ' stores that date and does not make the column null.
                Me(Me.tablepvLorvoVexPositionMstHstSelectCurrentBondHoldingbyStockFund.HistoryDateColumn) = value
            End Set
        End Property
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Property ParcelID() As String
            Get
                Try 
                    ' CType of DBNull to String fails instead of returning an empty string. A
                    ' missing ParcelID therefore surfaces as a StrongTypingException, not as "".
                    Return CType(Me(Me.tablepvLorvoVexPositionMstHstSelectCurrentBondHoldingbyStockFund.ParcelIDColumn),String)
                Catch e As InvalidCastException
                    Throw New StrongTypingException("The value for column 'ParcelID' in table 'pvLorvoVexPositionMstHstSelectCurrent"& _ 
                            "BondHoldingbyStockFund' is DBNull.", e)
                End Try
            End Get
            Set
                ' Writes ParcelID through the indexer. A string longer than the column's
                ' MaxLength, if one is set, is rejected there with an exception.
                Me(Me.tablepvLorvoVexPositionMstHstSelectCurrentBondHoldingbyStockFund.ParcelIDColumn) = value
            End Set
        End Property
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Property qMasterID() As String
            Get
                Try 
                    ' Same pattern for qMasterID: the cell is returned as a String, and a DBNull
                    ' cell raises InvalidCastException, which is rewrapped below.
                    Return CType(Me(Me.tablepvLorvoVexPositionMstHstSelectCurrentBondHoldingbyStockFund.qMasterIDColumn),String)
                Catch e As InvalidCastException
                    Throw New StrongTypingException("The value for column 'qMasterID' in table 'pvLorvoVexPositionMstHstSelectCurren"& _ 
                            "tBondHoldingbyStockFund' is DBNull.", e)
                End Try
            End Get
            Set
                ' Replaces qMasterID. If the table holds a unique constraint or primary key on
                ' this column, assigning a duplicate value throws here.
                Me(Me.tablepvLorvoVexPositionMstHstSelectCurrentBondHoldingbyStockFund.qMasterIDColumn) = value
            End Set
        End Property
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Property PurchaseDate() As Date
            Get
                Try 
                    ' Returns PurchaseDate as a Date. Callers that compare it with MaturityDate
                    ' must read both and handle the exception from either one being DBNull.
                    Return CType(Me(Me.tablepvLorvoVexPositionMstHstSelectCurrentBondHoldingbyStockFund.PurchaseDateColumn),Date)
                Catch e As InvalidCastException
                    Throw New StrongTypingException("The value for column 'PurchaseDate' in table 'pvLorvoVexPositionMstHstSelectCur"& _ 
                            "rentBondHoldingbyStockFund' is DBNull.", e)
                End Try
            End Get
            Set
                ' Stores PurchaseDate. The new value becomes the row's current version, while the
                ' original version is kept until AcceptChanges.
                Me(Me.tablepvLorvoVexPositionMstHstSelectCurrentBondHoldingbyStockFund.PurchaseDateColumn) = value
            End Set
        End Property
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Property MarketValueDate() As Date
            Get
                Try 
                    ' Reads MarketValueDate, the date attached to the market value columns. An
                    ' empty cell throws below instead of giving a sentinel date.
                    Return CType(Me(Me.tablepvLorvoVexPositionMstHstSelectCurrentBondHoldingbyStockFund.MarketValueDateColumn),Date)
                Catch e As InvalidCastException
                    Throw New StrongTypingException("The value for column 'MarketValueDate' in table 'pvLorvoVexPositionMstHstSelect"& _ 
                            "CurrentBondHoldingbyStockFund' is DBNull.", e)
                End Try
            End Get
            Set
                ' Writes MarketValueDate. This setter does not change the market value columns
                ' themselves; they are stored independently.
                Me(Me.tablepvLorvoVexPositionMstHstSelectCurrentBondHoldingbyStockFund.MarketValueDateColumn) = value
            End Set
        End Property
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Property MaturityDate() As Date
            Get
                Try 
                    ' Returns MaturityDate as a Date. A row loaded without a maturity produces a
                    ' StrongTypingException whose message names 'MaturityDate'.
                    Return CType(Me(Me.tablepvLorvoVexPositionMstHstSelectCurrentBondHoldingbyStockFund.MaturityDateColumn),Date)
                Catch e As InvalidCastException
                    Throw New StrongTypingException("The value for column 'MaturityDate' in table 'pvLorvoVexPositionMstHstSelectCur"& _ 
                            "rentBondHoldingbyStockFund' is DBNull.", e)
                End Try
            End Get
            Set
                ' Stores the maturity date through the indexer, firing ColumnChanging and
                ' ColumnChanged for MaturityDate only.
                Me(Me.tablepvLorvoVexPositionMstHstSelectCurrentBondHoldingbyStockFund.MaturityDateColumn) = value
            End Set
        End Property
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Property qFundCode() As String
            Get
                Try 
                    ' Reads qFundCode as a String. It throws when the cell is DBNull, so a row
                    ' with no fund code cannot be read through this property.
                    Return CType(Me(Me.tablepvLorvoVexPositionMstHstSelectCurrentBondHoldingbyStockFund.qFundCodeColumn),String)
                Catch e As InvalidCastException
                    Throw New StrongTypingException("The value for column 'qFundCode' in table 'pvLorvoVexPositionMstHstSelectCurren"& _ 
                            "tBondHoldingbyStockFund' is DBNull.", e)
                End Try
            End Get
            Set
                ' Writes qFundCode. FundName is a separate column and is not updated to match.
                Me(Me.tablepvLorvoVexPositionMstHstSelectCurrentBondHoldingbyStockFund.qFundCodeColumn) = value
            End Set
        End Property
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Property FundName() As String
            Get
                Try 
                    ' Returns FundName as a String, or throws below when the cell is DBNull.
                    Return CType(Me(Me.tablepvLorvoVexPositionMstHstSelectCurrentBondHoldingbyStockFund.FundNameColumn),String)
                Catch e As InvalidCastException
                    Throw New StrongTypingException("The value for column 'FundName' in table 'pvLorvoVexPositionMstHstSelectCurrent"& _ 
                            "BondHoldingbyStockFund' is DBNull.", e)
                End Try
            End Get
            Set
                ' Stores FundName through the indexer. It is independent of qFundCode, so keeping
                ' the two consistent is up to the caller.
                Me(Me.tablepvLorvoVexPositionMstHstSelectCurrentBondHoldingbyStockFund.FundNameColumn) = value
            End Set
        End Property
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Property qStockCode() As String
            Get
                Try 
                    ' Reads qStockCode. A DBNull cell fails the String cast and is rewrapped below
                    ' with the column and table names.
                    Return CType(Me(Me.tablepvLorvoVexPositionMstHstSelectCurrentBondHoldingbyStockFund.qStockCodeColumn),String)
                Catch e As InvalidCastException
                    Throw New StrongTypingException("The value for column 'qStockCode' in table 'pvLorvoVexPositionMstHstSelectCurre"& _ 
                            "ntBondHoldingbyStockFund' is DBNull.", e)
                End Try
            End Get
            Set
                ' Writes qStockCode through the indexer with the usual type and constraint checks.
                Me(Me.tablepvLorvoVexPositionMstHstSelectCurrentBondHoldingbyStockFund.qStockCodeColumn) = value
            End Set
        End Property
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Property UnitFaceValue() As Decimal
            Get
                Try 
                    ' Decimal keeps exact base-10 digits, so a cell holding 1000.00 returns
                    ' 1000.00 with no rounding. DBNull fails the cast.
                    Return CType(Me(Me.tablepvLorvoVexPositionMstHstSelectCurrentBondHoldingbyStockFund.UnitFaceValueColumn),Decimal)
                Catch e As InvalidCastException
                    Throw New StrongTypingException("The value for column 'UnitFaceValue' in table 'pvLorvoVexPositionMstHstSelectCur"& _ 
                            "rentBondHoldingbyStockFund' is DBNull.", e)
                End Try
            End Get
            Set
                ' Stores UnitFaceValue. The indexer converts the boxed Decimal to the column's
                ' DataType or throws if it cannot.
                Me(Me.tablepvLorvoVexPositionMstHstSelectCurrentBondHoldingbyStockFund.UnitFaceValueColumn) = value
            End Set
        End Property
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Property CostSC() As Decimal
            Get
                Try 
                    ' Returns CostSC as a Decimal. CostSC and CostFC are read and written
                    ' independently, and this getter derives neither from the other.
                    Return CType(Me(Me.tablepvLorvoVexPositionMstHstSelectCurrentBondHoldingbyStockFund.CostSCColumn),Decimal)
                Catch e As InvalidCastException
                    Throw New StrongTypingException("The value for column 'CostSC' in table 'pvLorvoVexPositionMstHstSelectCurrentBo"& _ 
                            "ndHoldingbyStockFund' is DBNull.", e)
                End Try
            End Get
            Set
                ' Writes CostSC only. CostFC keeps its old value unless it is set as well.
                Me(Me.tablepvLorvoVexPositionMstHstSelectCurrentBondHoldingbyStockFund.CostSCColumn) = value
            End Set
        End Property
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Property CostFC() As Decimal
            Get
                Try 
                    ' Reads CostFC as a Decimal, failing below when the cell is DBNull.
                    Return CType(Me(Me.tablepvLorvoVexPositionMstHstSelectCurrentBondHoldingbyStockFund.CostFCColumn),Decimal)
                Catch e As InvalidCastException
                    Throw New StrongTypingException("The value for column 'CostFC' in table 'pvLorvoVexPositionMstHstSelectCurrentBo"& _ 
                            "ndHoldingbyStockFund' is DBNull.", e)
                End Try
            End Get
            Set
                ' Stores CostFC through the indexer.
                Me(Me.tablepvLorvoVexPositionMstHstSelectCurrentBondHoldingbyStockFund.CostFCColumn) = value
            End Set
        End Property
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Property Status() As String
            Get
                Try 
                    ' Returns Status as a String. A DBNull status throws instead of returning an
                    ' empty string.
                    Return CType(Me(Me.tablepvLorvoVexPositionMstHstSelectCurrentBondHoldingbyStockFund.StatusColumn),String)
                Catch e As InvalidCastException
                    Throw New StrongTypingException("The value for column 'Status' in table 'pvLorvoVexPositionMstHstSelectCurrentBo"& _ 
                            "ndHoldingbyStockFund' is DBNull.", e)
                End Try
            End Get
            Set
                ' Writes Status. No check on allowed values is made here; only the column's own
                ' type and constraints apply.
                Me(Me.tablepvLorvoVexPositionMstHstSelectCurrentBondHoldingbyStockFund.StatusColumn) = value
            End Set
        End Property
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Property BookValue() As Decimal
            Get
                Try 
                    ' Reads BookValue as a Decimal. It is a separate column from BookValue1Int,
                    ' and neither getter computes one from the other.
                    Return CType(Me(Me.tablepvLorvoVexPositionMstHstSelectCurrentBondHoldingbyStockFund.BookValueColumn),Decimal)
                Catch e As InvalidCastException
                    Throw New StrongTypingException("The value for column 'BookValue' in table 'pvLorvoVexPositionMstHstSelectCurren"& _ 
                            "tBondHoldingbyStockFund' is DBNull.", e)
                End Try
            End Get
            Set
                ' Stores BookValue through the indexer.
                Me(Me.tablepvLorvoVexPositionMstHstSelectCurrentBondHoldingbyStockFund.BookValueColumn) = value
            End Set
        End Property
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Property BookValue1Int() As Decimal
            Get
                Try 
                    ' Returns BookValue1Int as a Decimal. Despite the name, the cast is to
                    ' Decimal, so fractional digits in the cell are kept.
                    Return CType(Me(Me.tablepvLorvoVexPositionMstHstSelectCurrentBondHoldingbyStockFund.BookValue1IntColumn),Decimal)
                Catch e As InvalidCastException
                    Throw New StrongTypingException("The value for column 'BookValue1Int' in table 'pvLorvoVexPositionMstHstSelectCu"& _ 
                            "rrentBondHoldingbyStockFund' is DBNull.", e)
                End Try
            End Get
            Set
                ' Writes BookValue1Int as a Decimal value.
                Me(Me.tablepvLorvoVexPositionMstHstSelectCurrentBondHoldingbyStockFund.BookValue1IntColumn) = value
            End Set
        End Property
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Property MarketValueSC() As Decimal
            Get
                Try 
                    ' Reads MarketValueSC as a Decimal, or throws below on DBNull.
                    Return CType(Me(Me.tablepvLorvoVexPositionMstHstSelectCurrentBondHoldingbyStockFund.MarketValueSCColumn),Decimal)
                Catch e As InvalidCastException
                    Throw New StrongTypingException("The value for column 'MarketValueSC' in table 'pvLorvoVexPositionMstHstSelectCu"& _ 
                            "rrentBondHoldingbyStockFund' is DBNull.", e)
                End Try
            End Get
            Set
                ' Stores MarketValueSC. MarketValueFC and LastMarketValue are not touched.
                Me(Me.tablepvLorvoVexPositionMstHstSelectCurrentBondHoldingbyStockFund.MarketValueSCColumn) = value
            End Set
        End Property
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Property MarketValueFC() As Decimal
            Get
                Try 
                    ' Returns MarketValueFC as a Decimal. A DBNull cell raises
                    ' InvalidCastException, reported below.
                    Return CType(Me(Me.tablepvLorvoVexPositionMstHstSelectCurrentBondHoldingbyStockFund.MarketValueFCColumn),Decimal)
                Catch e As InvalidCastException
                    Throw New StrongTypingException("The value for column 'MarketValueFC' in table 'pvLorvoVexPositionMstHstSelectCu"& _ 
                            "rrentBondHoldingbyStockFund' is DBNull.", e)
                End Try
            End Get
            Set
                ' Writes MarketValueFC through the indexer.
                Me(Me.tablepvLorvoVexPositionMstHstSelectCurrentBondHoldingbyStockFund.MarketValueFCColumn) = value
            End Set
        End Property
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Property LastMarketValue() As Decimal
            Get
                Try 
                    ' Reads LastMarketValue as a Decimal. It is its own column, so updating
                    ' MarketValueSC or MarketValueFC leaves it as it was.
                    Return CType(Me(Me.tablepvLorvoVexPositionMstHstSelectCurrentBondHoldingbyStockFund.LastMarketValueColumn),Decimal)
                Catch e As InvalidCastException
                    Throw New StrongTypingException("The value for column 'LastMarketValue' in table 'pvLorvoVexPositionMstHstSelect"& _ 
                            "CurrentBondHoldingbyStockFund' is DBNull.", e)
                End Try
            End Get
            Set
                ' Stores LastMarketValue.
                Me(Me.tablepvLorvoVexPositionMstHstSelectCurrentBondHoldingbyStockFund.LastMarketValueColumn) = value
            End Set
        End Property
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Property AccruedInterest() As Double
            Get
                Try 
                    ' AccruedInterest is cast to Double, not Decimal, so it carries binary
                    ' floating-point rounding. For example, 0.1 is held only approximately, and
                    ' sums with the Decimal columns need an explicit conversion.
                    Return CType(Me(Me.tablepvLorvoVexPositionMstHstSelectCurrentBondHoldingbyStockFund.AccruedInterestColumn),Double)
                Catch e As InvalidCastException
                    Throw New StrongTypingException("The value for column 'AccruedInterest' in table 'pvLorvoVexPositionMstHstSelect"& _ 
                            "CurrentBondHoldingbyStockFund' is DBNull.", e)
                End Try
            End Get
            Set
                ' Writes AccruedInterest as a Double. The indexer converts it to the column's
                ' DataType if they differ.
                Me(Me.tablepvLorvoVexPositionMstHstSelectCurrentBondHoldingbyStockFund.AccruedInterestColumn) = value
            End Set
        End Property
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Property LCD() As Date
            Get
                Try 
                    ' Reads LCD as a Date. A DBNull cell makes the cast fail, and the failure is
                    ' rewrapped below.
                    Return CType(Me(Me.tablepvLorvoVexPositionMstHstSelectCurrentBondHoldingbyStockFund.LCDColumn),Date)
                Catch e As InvalidCastException
                    Throw New StrongTypingException("The value for column 'LCD' in table 'pvLorvoVexPositionMstHstSelectCurrentBond"& _ 
                            "HoldingbyStockFund' is DBNull.", e)
                End Try
            End Get
            Set
                ' Stores LCD. It is independent of NCD, and no ordering between the two dates is
                ' enforced here.
                Me(Me.tablepvLorvoVexPositionMstHstSelectCurrentBondHoldingbyStockFund.LCDColumn) = value
            End Set
        End Property
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Property NCD() As Date
            Get
                Try 
                    ' Returns NCD as a Date, or throws a StrongTypingException naming 'NCD' when
                    ' the cell is DBNull.
                    Return CType(Me(Me.tablepvLorvoVexPositionMstHstSelectCurrentBondHoldingbyStockFund.NCDColumn),Date)
                Catch e As InvalidCastException
                    Throw New StrongTypingException("The value for column 'NCD' in table 'pvLorvoVexPositionMstHstSelectCurrentBond"& _ 
                            "HoldingbyStockFund' is DBNull.", e)
                End Try
            End Get
            Set
                ' Writes NCD through the indexer.
                Me(Me.tablepvLorvoVexPositionMstHstSelectCurrentBondHoldingbyStockFund.NCDColumn) = value
            End Set
        End Property
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Property UTFlag() As Short
            Get
                Try 
                    ' Reads UTFlag as a Short, with range -32768 to 32767. A boxed Short 1 returns
                    ' 1, and DBNull fails the cast.
                    Return CType(Me(Me.tablepvLorvoVexPositionMstHstSelectCurrentBondHoldingbyStockFund.UTFlagColumn),Short)
                Catch e As InvalidCastException
                    Throw New StrongTypingException("The value for column 'UTFlag' in table 'pvLorvoVexPositionMstHstSelectCurrentBo"& _ 
                            "ndHoldingbyStockFund' is DBNull.", e)
                End Try
            End Get
            Set
                ' Stores UTFlag. The value already fits in a Short, so range errors can only come
                ' from the column's own DataType conversion in the indexer.
                Me(Me.tablepvLorvoVexPositionMstHstSelectCurrentBondHoldingbyStockFund.UTFlagColumn) = value
            End Set
        End Property
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Property PurchaseYTM() As Double
            Get
                Try 
                    ' PurchaseYTM is read as a Double, like AccruedInterest, so it is subject to
                    ' floating-point rounding. A DBNull cell throws below.
                    Return CType(Me(Me.tablepvLorvoVexPositionMstHstSelectCurrentBondHoldingbyStockFund.PurchaseYTMColumn),Double)
                Catch e As InvalidCastException
                    Throw New StrongTypingException("The value for column 'PurchaseYTM' in table 'pvLorvoVexPositionMstHstSelectCurr"& _ 
                            "entBondHoldingbyStockFund' is DBNull.", e)
                End Try
            End Get
            Set
                ' Writes PurchaseYTM through the indexer as a Double.
                Me(Me.tablepvLorvoVexPositionMstHstSelectCurrentBondHoldingbyStockFund.PurchaseYTMColumn) = value
            End Set
        End Property
        
    End Class
    
End Class
End Namespace
