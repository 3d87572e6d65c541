' Exposes one row of the pvLorvoVexPositionMstHstSelectCurrentBondHoldingbyStock table as typed
' properties, each reading or writing one column through the DataRow indexer, with the column
' object taken from the row's tablepvLorvoVexPositionMstHstSelectCurrentBondHoldingbyStock
' reference. Getters cast the boxed cell value to the property type inside a Try. A DBNull cell
' makes that cast throw InvalidCastException, which is rethrown as StrongTypingException. Setters
' pass the value to the indexer, so DataRow's own type conversion, constraint checks and change
' events still apply. The Is...Null and Set...Null pairs let callers test or clear a cell, and a
' cell that may be DBNull has to be tested before its getter is read.
Option Strict Off
Option Explicit On

Imports System
Imports System.Data

Namespace RS_LimitEngine
    
    Partial Public Class DsProGenBo
        Inherits Global.System.Data.DataSet
        
        Partial Public Class pvLorvoVexPositionMstHstSelectCurrentBondHoldingbyStockRow
            Inherits Global.System.Data.DataRow
            
            ''' <summary>
            ''' Integer view of qMasterFlag. CType from Object uses the VB runtime conversion rather
            ''' than a strict unbox. A cell holding a boxed Short 7 therefore reads back as 7, while
            ''' a boxed Long of 3000000000 raises OverflowException, which the Catch below does not
            ''' intercept.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Property qMasterFlag() As Integer
                Get
                    ' Only the cell read and the cast sit inside the Try. Other failures, such as
                    ' the DeletedRowInaccessibleException the indexer raises once the row is
                    ' deleted, reach the caller with their own type.
                    Try 
                        ' With no DataRowVersion argument, the indexer returns the Proposed value
                        ' while BeginEdit is open on this row and the Current value otherwise, so
                        ' a read during an edit sees the uncommitted value.
                        Return CType(Me(Me.tablepvLorvoVexPositionMstHstSelectCurrentBondHoldingbyStock.qMasterFlagColumn),Integer)
                    Catch e As Global.System.InvalidCastException
                        ' The caught InvalidCastException becomes the inner exception, so a
                        ' handler can still see the source and target types of the failed cast.
                        ' Every getter below repeats this Try and Catch with its own column name
                        ' in the message.
                        Throw New Global.System.Data.StrongTypingException("The value for column 'qMasterFlag' in table 'pvLorvoVexPositionMstHstSelectCurrentBon"& _ 
                                "dHoldingbyStock' is DBNull.", e)
                    End Try
                End Get
                Set
                    ' Writing through the indexer makes DataRow convert the value to the column's
                    ' DataType, enforce ReadOnly and constraint checks, and raise ColumnChanging
                    ' and ColumnChanged. It also moves an attached Unchanged row to Modified, so a
                    ' later adapter update picks it up.
                    Me(Me.tablepvLorvoVexPositionMstHstSelectCurrentBondHoldingbyStock.qMasterFlagColumn) = value
                End Set
            End Property
            
            ''' <summary>
            ''' HistoryDate comes back as a Date, a value type with no empty state. A DBNull cell
            ''' cannot be returned and ends in StrongTypingException, so IsHistoryDateNull is the
            ''' test to run before reading.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Property HistoryDate() As Date
                Get
                    Try 
                        Return CType(Me(Me.tablepvLorvoVexPositionMstHstSelectCurrentBondHoldingbyStock.HistoryDateColumn),Date)
                    Catch e As Global.System.InvalidCastException
                        Throw New Global.System.Data.StrongTypingException("The value for column 'HistoryDate' in table 'pvLorvoVexPositionMstHstSelectCurrentBon"& _ 
                                "dHoldingbyStock' is DBNull.", e)
                    End Try
                End Get
                Set
                    ' Assigning Nothing here does not clear the cell. In VB, Nothing for a Date is
                    ' the default value 1/1/0001 12:00:00 AM, and that date is stored. Only
                    ' SetHistoryDateNull stores DBNull.
                    Me(Me.tablepvLorvoVexPositionMstHstSelectCurrentBondHoldingbyStock.HistoryDateColumn) = value
                End Set
            End Property
            
            ''' <summary>
            ''' ParcelID is a String, yet an empty cell never comes back as Nothing. CType of DBNull
            ''' to String throws InvalidCastException, which becomes StrongTypingException, so
            ''' IsParcelIDNull must be checked first.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Property ParcelID() As String
                Get
                    Try 
                        Return CType(Me(Me.tablepvLorvoVexPositionMstHstSelectCurrentBondHoldingbyStock.ParcelIDColumn),String)
                    Catch e As Global.System.InvalidCastException
                        ' The message text is built from two literals joined with & and a line
                        ' continuation. The column and table names in it appear exactly as the
                        ' row's table declares them.
                        Throw New Global.System.Data.StrongTypingException("The value for column 'ParcelID' in table 'pvLorvoVexPositionMstHstSelectCurrentBondHo"& _ 
                                "ldingbyStock' is DBNull.", e)
                    End Try
                End Get
                Set
                    ' When the column has a MaxLength, a longer string is rejected by the indexer
                    ' with an exception instead of being truncated, and the cell keeps its
                    ' previous value.
                    Me(Me.tablepvLorvoVexPositionMstHstSelectCurrentBondHoldingbyStock.ParcelIDColumn) = value
                End Set
            End Property
            
            ''' <summary>
            ''' qMasterID is read and written exactly as stored, with no trimming or case change.
            ''' Two values that differ only in case or trailing spaces therefore stay distinct in
            ''' this row.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Property qMasterID() As String
                Get
                    Try 
                        Return CType(Me(Me.tablepvLorvoVexPositionMstHstSelectCurrentBondHoldingbyStock.qMasterIDColumn),String)
                    Catch e As Global.System.InvalidCastException
                        Throw New Global.System.Data.StrongTypingException("The value for column 'qMasterID' in table 'pvLorvoVexPositionMstHstSelectCurrentBond"& _ 
                                "HoldingbyStock' is DBNull.", e)
                    End Try
                End Get
                Set
                    Me(Me.tablepvLorvoVexPositionMstHstSelectCurrentBondHoldingbyStock.qMasterIDColumn) = value
                End Set
            End Property
            
            ''' <summary>
            ''' PurchaseDate, MarketValueDate and MaturityDate are separate cells with separate
            ''' getters. Nothing in this row relates them, so setting one never adjusts another, and
            ''' no ordering between them is enforced here.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Property PurchaseDate() As Date
                Get
                    Try 
                        Return CType(Me(Me.tablepvLorvoVexPositionMstHstSelectCurrentBondHoldingbyStock.PurchaseDateColumn),Date)
                    Catch e As Global.System.InvalidCastException
                        Throw New Global.System.Data.StrongTypingException("The value for column 'PurchaseDate' in table 'pvLorvoVexPositionMstHstSelectCurrentBon"& _ 
                                "dHoldingbyStock' is DBNull.", e)
                    End Try
                End Get
                Set
                    Me(Me.tablepvLorvoVexPositionMstHstSelectCurrentBondHoldingbyStock.PurchaseDateColumn) = value
                End Set
            End Property
            
            ''' <summary>
            ''' A stored default date and an empty cell are different states for this getter. The
            ''' first reads back as 1/1/0001, and the second throws StrongTypingException.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Property MarketValueDate() As Date
                Get
                    Try 
                        Return CType(Me(Me.tablepvLorvoVexPositionMstHstSelectCurrentBondHoldingbyStock.MarketValueDateColumn),Date)
                    Catch e As Global.System.InvalidCastException
                        Throw New Global.System.Data.StrongTypingException("The value for column 'MarketValueDate' in table 'pvLorvoVexPositionMstHstSelectCurren"& _ 
                                "tBondHoldingbyStock' is DBNull.", e)
                    End Try
                End Get
                Set
                    Me(Me.tablepvLorvoVexPositionMstHstSelectCurrentBondHoldingbyStock.MarketValueDateColumn) = value
                End Set
            End Property
            
            ''' <summary>
            ''' MaturityDate follows the same cast and wrap as the other Date getters. A value
            ''' written through the setter is read back as the same Date, including its time part,
            ''' because nothing here truncates to the day.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Property MaturityDate() As Date
                Get
                    Try 
                        Return CType(Me(Me.tablepvLorvoVexPositionMstHstSelectCurrentBondHoldingbyStock.MaturityDateColumn),Date)
                    Catch e As Global.System.InvalidCastException
                        Throw New Global.System.Data.StrongTypingException("The value for column 'MaturityDate' in table 'pvLorvoVexPositionMstHstSelectCurrentBo"& _ 
                                "ndHoldingbyStock' is DBNull.", e)
                    End Try
                End Get
                Set
                    Me(Me.tablepvLorvoVexPositionMstHstSelectCurrentBondHoldingbyStock.MaturityDateColumn) = value
                End Set
            End Property
            
            ''' <summary>
            ''' qFundCode, FundName and qStockCode each live in their own column of this row.
            ''' Changing qFundCode through its setter leaves FundName untouched, so a caller that
            ''' needs them consistent has to set both.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Property qFundCode() As String
                Get
                    Try 
                        ' A DBNull fund code ends in StrongTypingException here, and no
                        ' IsqFundCodeNull test exists in this class. Callers can check the cell
                        ' through the row's IsNull method with the column object instead.
                        Return CType(Me(Me.tablepvLorvoVexPositionMstHstSelectCurrentBondHoldingbyStock.qFundCodeColumn),String)
                    Catch e As Global.System.InvalidCastException
                        Throw New Global.System.Data.StrongTypingException("The value for column 'qFundCode' in table 'pvLorvoVexPositionMstHstSelectCurrentBondH"& _ 
                                "oldingbyStock' is DBNull.", e)
                    End Try
                End Get
                Set
                    Me(Me.tablepvLorvoVexPositionMstHstSelectCurrentBondHoldingbyStock.qFundCodeColumn) = value
                End Set
            End Property
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Property FundName() As String
                Get
                    Try 
                        Return CType(Me(Me.tablepvLorvoVexPositionMstHstSelectCurrentBondHoldingbyStock.FundNameColumn),String)
                    Catch e As Global.System.InvalidCastException
                        Throw New Global.System.Data.StrongTypingException("The value for column 'FundName' in table 'pvLorvoVexPositionMstHstSelectCurrentBondHo"& _ 
                                "ldingbyStock' is DBNull.", e)
                    End Try
                End Get
                Set
                    Me(Me.tablepvLorvoVexPositionMstHstSelectCurrentBondHoldingbyStock.FundNameColumn) = value
                End Set
            End Property
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Property qStockCode() As String
                Get
                    Try 
                        Return CType(Me(Me.tablepvLorvoVexPositionMstHstSelectCurrentBondHoldingbyStock.qStockCodeColumn),String)
                    Catch e As Global.System.InvalidCastException
                        Throw New Global.System.Data.StrongTypingException("The value for column 'qStockCode' in table 'pvLorvoVexPositionMstHstSelectCurrentBond"& _ 
                                "HoldingbyStock' is DBNull.", e)
                    End Try
                End Get
                Set
                    Me(Me.tablepvLorvoVexPositionMstHstSelectCurrentBondHoldingbyStock.qStockCodeColumn) = value
                End Set
            End Property
            
            ''' <summary>
            ''' UnitFaceValue is read as Decimal through the runtime conversion. A boxed Double
            ''' 100.25 reads as 100.25D, but a Double NaN or infinity raises OverflowException,
            ''' which passes the Catch unwrapped.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Property UnitFaceValue() As Decimal
                Get
                    Try 
                        Return CType(Me(Me.tablepvLorvoVexPositionMstHstSelectCurrentBondHoldingbyStock.UnitFaceValueColumn),Decimal)
                    Catch e As Global.System.InvalidCastException
                        Throw New Global.System.Data.StrongTypingException("The value for column 'UnitFaceValue' in table 'pvLorvoVexPositionMstHstSelectCurrentB"& _ 
                                "ondHoldingbyStock' is DBNull.", e)
                    End Try
                End Get
                Set
                    Me(Me.tablepvLorvoVexPositionMstHstSelectCurrentBondHoldingbyStock.UnitFaceValueColumn) = value
                End Set
            End Property
            
            ''' <summary>
            ''' CostSC and CostFC are independent Decimal cells, and this row performs no conversion
            ''' between them. Each setter changes only its own cell, so updating both takes two
            ''' assignments, each raising its own change events.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Property CostSC() As Decimal
                Get
                    Try 
                        Return CType(Me(Me.tablepvLorvoVexPositionMstHstSelectCurrentBondHoldingbyStock.CostSCColumn),Decimal)
                    Catch e As Global.System.InvalidCastException
                        Throw New Global.System.Data.StrongTypingException("The value for column 'CostSC' in table 'pvLorvoVexPositionMstHstSelectCurrentBondHold"& _ 
                                "ingbyStock' is DBNull.", e)
                    End Try
                End Get
                Set
                    Me(Me.tablepvLorvoVexPositionMstHstSelectCurrentBondHoldingbyStock.CostSCColumn) = value
                End Set
            End Property
            
            ''' <summary>
            ''' Decimal keeps exact decimal fractions. A cost of 0.1D added to 0.2D gives exactly
            ''' 0.3D, unlike the Double properties further down.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Property CostFC() As Decimal
                Get
                    Try 
                        Return CType(Me(Me.tablepvLorvoVexPositionMstHstSelectCurrentBondHoldingbyStock.CostFCColumn),Decimal)
                    Catch e As Global.System.InvalidCastException
                        Throw New Global.System.Data.StrongTypingException("The value for column 'CostFC' in table 'pvLorvoVexPositionMstHstSelectCurrentBondHold"& _ 
                                "ingbyStock' is DBNull.", e)
                    End Try
                End Get
                Set
                    Me(Me.tablepvLorvoVexPositionMstHstSelectCurrentBondHoldingbyStock.CostFCColumn) = value
                End Set
            End Property
            
            ''' <summary>
            ''' Status is returned as the stored text with no normalisation. A caller comparing it
            ''' with = under the default Option Compare Binary matches case-sensitively, so "open"
            ''' and "Open" differ.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Property Status() As String
                Get
                    Try 
                        Return CType(Me(Me.tablepvLorvoVexPositionMstHstSelectCurrentBondHoldingbyStock.StatusColumn),String)
                    Catch e As Global.System.InvalidCastException
                        Throw New Global.System.Data.StrongTypingException("The value for column 'Status' in table 'pvLorvoVexPositionMstHstSelectCurrentBondHold"& _ 
                                "ingbyStock' is DBNull.", e)
                    End Try
                End Get
                Set
                    Me(Me.tablepvLorvoVexPositionMstHstSelectCurrentBondHoldingbyStock.StatusColumn) = value
                End Set
            End Property
            
            ''' <summary>
            ''' BookValue and BookValue1Int are distinct Decimal columns. Writing one never
            ''' recomputes the other, and each can hold DBNull on its own and fail its getter on its
            ''' own.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Property BookValue() As Decimal
                Get
                    Try 
                        Return CType(Me(Me.tablepvLorvoVexPositionMstHstSelectCurrentBondHoldingbyStock.BookValueColumn),Decimal)
                    Catch e As Global.System.InvalidCastException
                        Throw New Global.System.Data.StrongTypingException("The value for column 'BookValue' in table 'pvLorvoVexPositionMstHstSelectCurrentBond"& _ 
                                "HoldingbyStock' is DBNull.", e)
                    End Try
                End Get
                Set
                    Me(Me.tablepvLorvoVexPositionMstHstSelectCurrentBondHoldingbyStock.BookValueColumn) = value
                End Set
            End Property
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Property BookValue1Int() As Decimal
                Get
                    Try 
                        ' Only InvalidCastException is translated. An OverflowException from
                        ' converting an out-of-range boxed value, for example a Double of 1E30,
                        ' escapes as is.
                        Return CType(Me(Me.tablepvLorvoVexPositionMstHstSelectCurrentBondHoldingbyStock.BookValue1IntColumn),Decimal)
                    Catch e As Global.System.InvalidCastException
                        Throw New Global.System.Data.StrongTypingException("The value for column 'BookValue1Int' in table 'pvLorvoVexPositionMstHstSelectCurrent"& _ 
                                "BondHoldingbyStock' is DBNull.", e)
                    End Try
                End Get
                Set
                    Me(Me.tablepvLorvoVexPositionMstHstSelectCurrentBondHoldingbyStock.BookValue1IntColumn) = value
                End Set
            End Property
            
            ''' <summary>
            ''' MarketValueSC and MarketValueFC are stored side by side with no rate linking them in
            ''' this row. A change to one leaves the other unchanged until the caller sets it too.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Property MarketValueSC() As Decimal
                Get
                    Try 
                        Return CType(Me(Me.tablepvLorvoVexPositionMstHstSelectCurrentBondHoldingbyStock.MarketValueSCColumn),Decimal)
                    Catch e As Global.System.InvalidCastException
                        Throw New Global.System.Data.StrongTypingException("The value for column 'MarketValueSC' in table 'pvLorvoVexPositionMstHstSelectCurrentB"& _ 
                                "ondHoldingbyStock' is DBNull.", e)
                    End Try
                End Get
                Set
                    Me(Me.tablepvLorvoVexPositionMstHstSelectCurrentBondHoldingbyStock.MarketValueSCColumn) = value
                End Set
            End Property
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Property MarketValueFC() As Decimal
                Get
                    Try 
                        Return CType(Me(Me.tablepvLorvoVexPositionMstHstSelectCurrentBondHoldingbyStock.MarketValueFCColumn),Decimal)
                    Catch e As Global.System.InvalidCastException
                        Throw New Global.System.Data.StrongTypingException("The value for column 'MarketValueFC' in table 'pvLorvoVexPositionMstHstSelectCurrentB"& _ 
                                "ondHoldingbyStock' is DBNull.", e)
                    End Try
                End Get
                Set
                    Me(Me.tablepvLorvoVexPositionMstHstSelectCurrentBondHoldingbyStock.MarketValueFCColumn) = value
                End Set
            End Property
            
            ''' <summary>
            ''' LastMarketValue, like the other Decimal getters, raises StrongTypingException for
            ''' DBNull rather than returning 0. A zero value and an empty cell therefore stay
            ''' distinguishable.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Property LastMarketValue() As Decimal
                Get
                    Try 
                        Return CType(Me(Me.tablepvLorvoVexPositionMstHstSelectCurrentBondHoldingbyStock.LastMarketValueColumn),Decimal)
                    Catch e As Global.System.InvalidCastException
                        Throw New Global.System.Data.StrongTypingException("The value for column 'LastMarketValue' in table 'pvLorvoVexPositionMstHstSelectCurren"& _ 
                                "tBondHoldingbyStock' is DBNull.", e)
                    End Try
                End Get
                Set
                    Me(Me.tablepvLorvoVexPositionMstHstSelectCurrentBondHoldingbyStock.LastMarketValueColumn) = value
                End Set
            End Property
            
            ''' <summary>
            ''' AccruedInterest is a Double, not a Decimal. Binary floating point cannot hold most
            ''' decimal fractions exactly: 0.1R + 0.2R gives 0.30000000000000004, so equality tests
            ''' against Decimal amounts can fail by a tiny margin.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Property AccruedInterest() As Double
                Get
                    Try 
                        ' A boxed Decimal in the cell converts to the nearest Double. For example,
                        ' 0.1D becomes the closest binary value to 0.1 rather than an exact tenth.
                        Return CType(Me(Me.tablepvLorvoVexPositionMstHstSelectCurrentBondHoldingbyStock.AccruedInterestColumn),Double)
                    Catch e As Global.System.InvalidCastException
                        Throw New Global.System.Data.StrongTypingException("The value for column 'AccruedInterest' in table 'pvLorvoVexPositionMstHstSelectCurre"& _ 
                                "ntBondHoldingbyStock' is DBNull.", e)
                    End Try
                End Get
                Set
                    Me(Me.tablepvLorvoVexPositionMstHstSelectCurrentBondHoldingbyStock.AccruedInterestColumn) = value
                End Set
            End Property
            
            ''' <summary>
            ''' LCD and NCD are plain Date cells with the same DBNull behaviour as HistoryDate.
            ''' Because no IsLCDNull or IsNCDNull test exists here, an empty cell shows up only as
            ''' the exception.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Property LCD() As Date
                Get
                    Try 
                        Return CType(Me(Me.tablepvLorvoVexPositionMstHstSelectCurrentBondHoldingbyStock.LCDColumn),Date)
                    Catch e As Global.System.InvalidCastException
                        Throw New Global.System.Data.StrongTypingException("The value for column 'LCD' in table 'pvLorvoVexPositionMstHstSelectCurrentBondHoldingb"& _ 
                                "yStock' is DBNull.", e)
                    End Try
                End Get
                Set
                    Me(Me.tablepvLorvoVexPositionMstHstSelectCurrentBondHoldingbyStock.LCDColumn) = value
                End Set
            End Property
            
            ''' <summary>
            ''' Reading NCD never consults LCD. Any relationship between the two dates is left to
            ''' the code that fills the row.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Property NCD() As Date
                Get
                    Try 
                        Return CType(Me(Me.tablepvLorvoVexPositionMstHstSelectCurrentBondHoldingbyStock.NCDColumn),Date)
                    Catch e As Global.System.InvalidCastException
                        Throw New Global.System.Data.StrongTypingException("The value for column 'NCD' in table 'pvLorvoVexPositionMstHstSelectCurrentBondHolding"& _ 
                                "byStock' is DBNull.", e)
                    End Try
                End Get
                Set
                    Me(Me.tablepvLorvoVexPositionMstHstSelectCurrentBondHoldingbyStock.NCDColumn) = value
                End Set
            End Property
            
            ''' <summary>
            ''' UTFlag is narrowed to Short by the VB runtime conversion. A boxed Integer 40000
            ''' raises OverflowException, and a boxed Double 2.5 rounds to 2 while 3.5 rounds to 4,
            ''' using banker's rounding.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Property UTFlag() As Short
                Get
                    Try 
                        ' The Short range is -32768 to 32767. Any stored value outside it fails
                        ' here with OverflowException, not with StrongTypingException.
                        Return CType(Me(Me.tablepvLorvoVexPositionMstHstSelectCurrentBondHoldingbyStock.UTFlagColumn),Short)
                    Catch e As Global.System.InvalidCastException
                        Throw New Global.System.Data.StrongTypingException("The value for column 'UTFlag' in table 'pvLorvoVexPositionMstHstSelectCurrentBondHold"& _ 
                                "ingbyStock' is DBNull.", e)
                    End Try
                End Get
                Set
                    Me(Me.tablepvLorvoVexPositionMstHstSelectCurrentBondHoldingbyStock.UTFlagColumn) = value
                End Set
            End Property
            
            ''' <summary>
            ''' PurchaseYTM is a Double like AccruedInterest. A DBNull cell still throws instead of
            ''' yielding NaN or 0.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Property PurchaseYTM() As Double
                Get
                    Try 
                        Return CType(Me(Me.tablepvLorvoVexPositionMstHstSelectCurrentBondHoldingbyStock.PurchaseYTMColumn),Double)
                    Catch e As Global.System.InvalidCastException
                        Throw New Global.System.Data.StrongTypingException("The value for column 'PurchaseYTM' in table 'pvLorvoVexPositionMstHstSelectCurrentBo"& _ 
                                "ndHoldingbyStock' is DBNull.", e)
                    End Try
                End Get
                Set
                    Me(Me.tablepvLorvoVexPositionMstHstSelectCurrentBondHoldingbyStock.PurchaseYTMColumn) = value
                End Set
            End Property
            
            ''' <summary>
            ''' PriceCurr is returned as stored in the cell, with no rounding. A caller formatting
            ''' it decides its own number of decimals.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Property PriceCurr() As Double
                Get
                    Try 
                        Return CType(Me(Me.tablepvLorvoVexPositionMstHstSelectCurrentBondHoldingbyStock.PriceCurrColumn),Double)
                    Catch e As Global.System.InvalidCastException
                        Throw New Global.System.Data.StrongTypingException("The value for column 'PriceCurr' in table 'pvLorvoVexPositionMstHstSelectCurrentBond"& _ 
                                "HoldingbyStock' is DBNull.", e)
                    End Try
                End Get
                Set
                    Me(Me.tablepvLorvoVexPositionMstHstSelectCurrentBondHoldingbyStock.PriceCurrColumn) = value
                End Set
            End Property
            
            ''' <summary>
            ''' TTLUnit is a Double while TotalFreezeUnit is a Decimal. In a VB comparison between
            ''' them, the Decimal is converted to Double. For example, 0.1R + 0.2R = CDbl(0.3D) is
            ''' False, so unit checks combining both can be off by one rounding step.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Property TTLUnit() As Double
                Get
                    Try 
                        Return CType(Me(Me.tablepvLorvoVexPositionMstHstSelectCurrentBondHoldingbyStock.TTLUnitColumn),Double)
                    Catch e As Global.System.InvalidCastException
                        Throw New Global.System.Data.StrongTypingException("The value for column 'TTLUnit' in table 'pvLorvoVexPositionMstHstSelectCurrentBondH"& _ 
                                "oldingbyStock' is DBNull.", e)
                    End Try
                End Get
                Set
                    Me(Me.tablepvLorvoVexPositionMstHstSelectCurrentBondHoldingbyStock.TTLUnitColumn) = value
                End Set
            End Property
            
            ''' <summary>
            ''' NewMarketValueSC is a separate column from MarketValueSC. Setting it leaves the
            ''' earlier market value in place, so both can be read from the same row.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Property NewMarketValueSC() As Decimal
                Get
                    Try 
                        Return CType(Me(Me.tablepvLorvoVexPositionMstHstSelectCurrentBondHoldingbyStock.NewMarketValueSCColumn),Decimal)
                    Catch e As Global.System.InvalidCastException
                        Throw New Global.System.Data.StrongTypingException("The value for column 'NewMarketValueSC' in table 'pvLorvoVexPositionMstHstSelectCur"& _ 
                                "rentBondHoldingbyStock' is DBNull.", e)
                    End Try
                End Get
                Set
                    Me(Me.tablepvLorvoVexPositionMstHstSelectCurrentBondHoldingbyStock.NewMarketValueSCColumn) = value
                End Set
            End Property
            
            ''' <summary>
            ''' TotalFreezeUnit is read as Decimal. A cell holding a boxed Double such as 12.5
            ''' converts to 12.5D, while NaN raises OverflowException outside the Catch.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Property TotalFreezeUnit() As Decimal
                Get
                    Try 
                        Return CType(Me(Me.tablepvLorvoVexPositionMstHstSelectCurrentBondHoldingbyStock.TotalFreezeUnitColumn),Decimal)
                    Catch e As Global.System.InvalidCastException
                        Throw New Global.System.Data.StrongTypingException("The value for column 'TotalFreezeUnit' in table 'pvLorvoVexPositionMstHstSelectCurre"& _ 
                                "ntBondHoldingbyStock' is DBNull.", e)
                    End Try
                End Get
                Set
                    Me(Me.tablepvLorvoVexPositionMstHstSelectCurrentBondHoldingbyStock.TotalFreezeUnitColumn) = value
                End Set
            End Property
            
            ''' <summary>
            ''' qInvType is the last typed column of this row. Like the other String getters, it
            ''' never returns Nothing and throws StrongTypingException on DBNull.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Property qInvType() As String
                Get
                    Try 
                        Return CType(Me(Me.tablepvLorvoVexPositionMstHstSelectCurrentBondHoldingbyStock.qInvTypeColumn),String)
                    Catch e As Global.System.InvalidCastException
                        Throw New Global.System.Data.StrongTypingException("The value for column 'qInvType' in table 'pvLorvoVexPositionMstHstSelectCurrentBondH"& _ 
                                "oldingbyStock' is DBNull.", e)
                    End Try
                End Get
                Set
                    Me(Me.tablepvLorvoVexPositionMstHstSelectCurrentBondHoldingbyStock.qInvTypeColumn) = value
                End Set
            End Property
            
            ''' <summary>
            ''' This is the safe precheck for the qMasterFlag getter, since that Integer getter
            ''' cannot express an empty cell.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Function IsqMasterFlagNull() As Boolean
                ' DataRow.IsNull reports True only for DBNull in the default version. A stored
                ' flag of 0 reports False and reads back as 0.
                Return Me.IsNull(Me.tablepvLorvoVexPositionMstHstSelectCurrentBondHoldingbyStock.qMasterFlagColumn)
            End Function
            
            ''' <summary>
            ''' Clearing qMasterFlag afterwards makes IsqMasterFlagNull return True and the
            ''' qMasterFlag getter throw StrongTypingException until a value is written again.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Sub SetqMasterFlagNull()
                ' Convert.DBNull is the DBNull.Value instance. Writing it goes through the
                ' indexer, so a column with AllowDBNull set to False raises
                ' NoNullAllowedException, immediately or when an open edit ends.
                Me(Me.tablepvLorvoVexPositionMstHstSelectCurrentBondHoldingbyStock.qMasterFlagColumn) = Global.System.Convert.DBNull
            End Sub
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Function IsHistoryDateNull() As Boolean
                ' This test is needed before reading HistoryDate. Without it, a DBNull date
                ' surfaces only as StrongTypingException from the getter.
                Return Me.IsNull(Me.tablepvLorvoVexPositionMstHstSelectCurrentBondHoldingbyStock.HistoryDateColumn)
            End Function
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Sub SetHistoryDateNull()
                ' Assigning the HistoryDate property cannot store DBNull, because a Date Nothing
                ' stores 1/1/0001. This method is the only member here that empties the
                ' HistoryDate cell.
                Me(Me.tablepvLorvoVexPositionMstHstSelectCurrentBondHoldingbyStock.HistoryDateColumn) = Global.System.Convert.DBNull
            End Sub
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Function IsParcelIDNull() As Boolean
                ' This test returns True for DBNull only. A ParcelID set to any string, even a
                ' short or blank one, reports False and is returned by the getter as stored.
                Return Me.IsNull(Me.tablepvLorvoVexPositionMstHstSelectCurrentBondHoldingbyStock.ParcelIDColumn)
            End Function
            
        End Class
        
    End Class
    
End Namespace
