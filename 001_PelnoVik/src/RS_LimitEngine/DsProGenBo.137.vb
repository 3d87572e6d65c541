Option Strict Off
Option Explicit On

Imports System
Imports System.Data
Imports System.Diagnostics
Imports System.Xml.Serialization

Namespace RS_LimitEngine
    
    Partial Public Class DsProGenBo
        Inherits Global.System.Data.DataSet
        
        Partial Public Class pvLorvoVexPositionMstHstGetFWDHoldingForMaturityRow
            Inherits Global.System.Data.DataRow
            
            ''' <summary>
            ''' Convert.DBNull is the same object as DBNull.Value. After this call,
            ''' IsqCPCodeNull-style tests on the column return True until a real value is written.
            ''' </summary>
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Sub SetqCPCodeNull()
                ' Writing through the row indexer follows the normal DataRow edit path.
                ' Column-change events fire, and an Unchanged row becomes Modified.
                Me(Me.tablepvLorvoVexPositionMstHstGetFWDHoldingForMaturity.qCPCodeColumn) = Global.System.Convert.DBNull
            End Sub
            
            ''' <summary>
            ''' Test this before reading the column as a typed value. A getter cannot return an
            ''' empty column and throws instead.
            ''' </summary>
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Function IsqCurrencyPairNull() As Boolean
                ' IsNull reads the row's default version, so during BeginEdit it sees the proposed
                ' value, not the last accepted one.
                Return Me.IsNull(Me.tablepvLorvoVexPositionMstHstGetFWDHoldingForMaturity.qCurrencyPairColumn)
            End Function
            
            ''' <summary>
            ''' Clears the currency-pair column by writing DBNull through the row indexer, the same
            ''' way SetqCPCodeNull clears its column. If the column is set to disallow nulls, this
            ''' write throws NoNullAllowedException and the row keeps its old value.
            ''' </summary>
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Sub SetqCurrencyPairNull()
                ' On a row already marked Deleted, this write throws
                ' DeletedRowInaccessibleException, so any clearing of columns has to happen before
                ' Delete is called.
                Me(Me.tablepvLorvoVexPositionMstHstGetFWDHoldingForMaturity.qCurrencyPairColumn) = Global.System.Convert.DBNull
            End Sub
            
            ''' <summary>
            ''' IsqDerTypeNull and SetqDerTypeNull below work as a pair: the setter makes the test
            ''' return True, and a later write of a real value through the indexer or a typed setter
            ''' turns it back to False.
            ''' </summary>
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Function IsqDerTypeNull() As Boolean
                ' True comes only from an empty column. A stored empty string or a zero is a real
                ' value, so the test gives False for it.
                Return Me.IsNull(Me.tablepvLorvoVexPositionMstHstGetFWDHoldingForMaturity.qDerTypeColumn)
            End Function
            
            ''' <summary>
            ''' Calling this on a column that is already empty still goes through the full edit
            ''' path, so change events fire again even though the value stays DBNull.
            ''' </summary>
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Sub SetqDerTypeNull()
                Me(Me.tablepvLorvoVexPositionMstHstGetFWDHoldingForMaturity.qDerTypeColumn) = Global.System.Convert.DBNull
            End Sub
            
            ''' <summary>
            ''' Use this guard before reading the typed FixingPrice value. An empty cell and a price
            ''' of zero are different states here, and only the empty one makes this return True.
            ''' </summary>
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Function IsFixingPriceNull() As Boolean
                ' On a row that has been deleted, reading the default version throws
                ' DeletedRowInaccessibleException instead of returning True or False, so check
                ' RowState first when deleted rows may be present.
                Return Me.IsNull(Me.tablepvLorvoVexPositionMstHstGetFWDHoldingForMaturity.FixingPriceColumn)
            End Function
            
            ''' <summary>
            ''' Clearing the price makes a later read of the typed value throw
            ''' StrongTypingException, so any code that reads it after clearing must test
            ''' IsFixingPriceNull first.
            ''' </summary>
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Sub SetFixingPriceNull()
                ' If the row has an open BeginEdit, the DBNull is held as the proposed value and
                ' is dropped on CancelEdit. Without an open edit it is applied at once.
                Me(Me.tablepvLorvoVexPositionMstHstGetFWDHoldingForMaturity.FixingPriceColumn) = Global.System.Convert.DBNull
            End Sub
            
            ''' <summary>
            ''' Test this before any code that branches on the calc method's value, since the typed
            ''' read cannot give a default for an empty column.
            ''' </summary>
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Function IsiCalcMethodNull() As Boolean
                Return Me.IsNull(Me.tablepvLorvoVexPositionMstHstGetFWDHoldingForMaturity.iCalcMethodColumn)
            End Function
            
            ''' <summary>
            ''' Because the write goes through the event path, a ColumnChanging handler on the table
            ''' can see this DBNull and throw to stop it, and then the column keeps its old value.
            ''' </summary>
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Sub SetiCalcMethodNull()
                Me(Me.tablepvLorvoVexPositionMstHstGetFWDHoldingForMaturity.iCalcMethodColumn) = Global.System.Convert.DBNull
            End Sub
            
            ''' <summary>
            ''' The test does not look at the contents, so a code made only of spaces counts as
            ''' present and gives False.
            ''' </summary>
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Function IsValCodeNull() As Boolean
                Return Me.IsNull(Me.tablepvLorvoVexPositionMstHstGetFWDHoldingForMaturity.ValCodeColumn)
            End Function
            
            ''' <summary>
            ''' After this call the row's original version, if it has one, still holds the previous
            ''' ValCode, and RejectChanges brings it back.
            ''' </summary>
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Sub SetValCodeNull()
                Me(Me.tablepvLorvoVexPositionMstHstGetFWDHoldingForMaturity.ValCodeColumn) = Global.System.Convert.DBNull
            End Sub
            
            ''' <summary>
            ''' This test covers presence only and says nothing about whether the value is unique
            ''' among rows.
            ''' </summary>
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Function IsReferenceNoNull() As Boolean
                Return Me.IsNull(Me.tablepvLorvoVexPositionMstHstGetFWDHoldingForMaturity.ReferenceNoColumn)
            End Function
            
            ''' <summary>
            ''' Unlike DataRow.Delete, this empties just one column. The row stays in the table and
            ''' still counts in its Rows collection.
            ''' </summary>
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Sub SetReferenceNoNull()
                Me(Me.tablepvLorvoVexPositionMstHstGetFWDHoldingForMaturity.ReferenceNoColumn) = Global.System.Convert.DBNull
            End Sub
            
            ''' <summary>
            ''' Tests only qVoucherID. A row can be empty here while all its other columns hold
            ''' values, so each column needs its own check.
            ''' </summary>
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Function IsqVoucherIDNull() As Boolean
                Return Me.IsNull(Me.tablepvLorvoVexPositionMstHstGetFWDHoldingForMaturity.qVoucherIDColumn)
            End Function
            
            ''' <summary>
            ''' Clearing the column in an Added row leaves its state Added. The
            ''' Unchanged-to-Modified change applies only to rows whose earlier changes were
            ''' accepted.
            ''' </summary>
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Sub SetqVoucherIDNull()
                Me(Me.tablepvLorvoVexPositionMstHstGetFWDHoldingForMaturity.qVoucherIDColumn) = Global.System.Convert.DBNull
            End Sub
        End Class
        
        '''<summary>
        '''Represents strongly named DataRow class.
        '''</summary>
        Partial Public Class pvLorvoVexPositionMstHstSelectCurrentBondHoldingbyStockFundRow
            Inherits Global.System.Data.DataRow
            
            ''' <summary>
            ''' This is a Friend constructor that takes a DataRowBuilder. Rows of this type are
            ''' created by their owning table, not with New from outside this assembly.
            ''' </summary>
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
                ' The base constructor has to run first, because it ties the row to its table and
                ' Me.Table is only available after that.
                MyBase.New(rb)
                ' Me.Table must be of this typed table class, or the cast throws and no row is
                ' created. The reference is cached here so the accessors below do not cast on
                ' every call.
                Me.tablepvLorvoVexPositionMstHstSelectCurrentBondHoldingbyStockFund = CType(Me.Table,pvLorvoVexPositionMstHstSelectCurrentBondHoldingbyStockFundDataTable)
            End Sub
            
            ''' <summary>
            ''' qMasterFlag is an Integer, not a Boolean, so any whole number can be stored in it.
            ''' </summary>
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Property qMasterFlag() As Integer
                Get
                    ' An empty column reads back as DBNull.Value, which cannot be converted to
                    ' Integer. The cast throws and the catch below wraps the error.
                    Try 
                        ' Only InvalidCastException is caught. Other errors, such as
                        ' DeletedRowInaccessibleException on a deleted row, pass out unwrapped and
                        ' are not turned into StrongTypingException.
                        Return CType(Me(Me.tablepvLorvoVexPositionMstHstSelectCurrentBondHoldingbyStockFund.qMasterFlagColumn),Integer)
                    Catch e As Global.System.InvalidCastException
                        ' Every InvalidCastException from the cast above is reported with this
                        ' DBNull message, and the original exception is kept as the inner
                        ' exception. When the column may be empty, check it with IsNull on the
                        ' column before reading.
                        Throw New Global.System.Data.StrongTypingException("The value for column 'qMasterFlag' in table 'pvLorvoVexPositionMstHstSelectCurrentBondH"& _ 
                                "oldingbyStockFund' is DBNull.", e)
                    End Try
                End Get
                Set
                    ' The setter takes a plain Integer, so it can never store DBNull. Emptying the
                    ' column has to go through the row indexer with DBNull.Value.
                    Me(Me.tablepvLorvoVexPositionMstHstSelectCurrentBondHoldingbyStockFund.qMasterFlagColumn) = value
                End Set
            End Property
            
            ''' <summary>
            ''' Assigning Nothing to this property in VB gives Date.MinValue, which is stored as a
            ''' real value, so it cannot be used to empty the column.
            ''' </summary>
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Property HistoryDate() As Date
                Get
                    Try 
                        ' Date columns follow the same rule. An empty date is never returned as
                        ' Date.MinValue or Nothing; the read throws instead.
                        Return CType(Me(Me.tablepvLorvoVexPositionMstHstSelectCurrentBondHoldingbyStockFund.HistoryDateColumn),Date)
                    Catch e As Global.System.InvalidCastException
                        ' The message names both the column and the table. The table name is split
                        ' into two string pieces only to fit the line, and the & joins them back
                        ' into one name.
                        Throw New Global.System.Data.StrongTypingException("The value for column 'HistoryDate' in table 'pvLorvoVexPositionMstHstSelectCurrentBondH"& _ 
                                "oldingbyStockFund' is DBNull.", e)
                    End Try
                End Get
                Set
                    ' The full DateTime is stored, including the time of day. Nothing in this
                    ' setter cuts it down to a date.
                    Me(Me.tablepvLorvoVexPositionMstHstSelectCurrentBondHoldingbyStockFund.HistoryDateColumn) = value
                End Set
            End Property
            
            ''' <summary>
            ''' String columns get no default either. A caller that wants an empty string for a
            ''' missing ParcelID has to test the column with IsNull and choose the fallback itself.
            ''' </summary>
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Property ParcelID() As String
                Get
                    Try 
                        ' VB's conversion of DBNull to String fails rather than giving Nothing or
                        ' an empty string, so an empty ParcelID also raises StrongTypingException,
                        ' the same as the value-typed columns.
                        Return CType(Me(Me.tablepvLorvoVexPositionMstHstSelectCurrentBondHoldingbyStockFund.ParcelIDColumn),String)
                    Catch e As Global.System.InvalidCastException
                        Throw New Global.System.Data.StrongTypingException("The value for column 'ParcelID' in table 'pvLorvoVexPositionMstHstSelectCurrentBondHo"& _ 
                                "ldingbyStockFund' is DBNull.", e)
                    End Try
                End Get
                Set
                    ' The string is stored exactly as passed. This setter does no trimming or
                    ' length check.
                    Me(Me.tablepvLorvoVexPositionMstHstSelectCurrentBondHoldingbyStockFund.ParcelIDColumn) = value
                End Set
            End Property
            
            ''' <summary>
            ''' qMasterID is read and written as a String, exactly like ParcelID. Nothing in this
            ''' property checks its format or length.
            ''' </summary>
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Property qMasterID() As String
                Get
                    Try 
                        ' With Option Strict Off this CType goes through the VB runtime
                        ' conversion, so a non-string value in the column would be turned into its
                        ' text form rather than rejected.
                        Return CType(Me(Me.tablepvLorvoVexPositionMstHstSelectCurrentBondHoldingbyStockFund.qMasterIDColumn),String)
                    Catch e As Global.System.InvalidCastException
                        Throw New Global.System.Data.StrongTypingException("The value for column 'qMasterID' in table 'pvLorvoVexPositionMstHstSelectCurrentBondHo"& _ 
                                "ldingbyStockFund' is DBNull.", e)
                    End Try
                End Get
                Set
                    ' Assigning Nothing here passes a null reference on to the row indexer. The
                    ' typed setter does not turn it into an empty string on its own.
                    Me(Me.tablepvLorvoVexPositionMstHstSelectCurrentBondHoldingbyStockFund.qMasterIDColumn) = value
                End Set
            End Property
            
            ''' <summary>
            ''' Same Date pattern as HistoryDate. A date read here keeps whatever time of day was
            ''' stored, so comparing two dates with = also compares their times.
            ''' </summary>
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Property PurchaseDate() As Date
                Get
                    Try 
                        ' For an empty column the runtime's conversion to Date cannot handle
                        ' DBNull and throws InvalidCastException, which the catch below rewraps.
                        Return CType(Me(Me.tablepvLorvoVexPositionMstHstSelectCurrentBondHoldingbyStockFund.PurchaseDateColumn),Date)
                    Catch e As Global.System.InvalidCastException
                        Throw New Global.System.Data.StrongTypingException("The value for column 'PurchaseDate' in table 'pvLorvoVexPositionMstHstSelectCurrentBon"& _ 
                                "dHoldingbyStockFund' is DBNull.", e)
                    End Try
                End Get
                Set
                    Me(Me.tablepvLorvoVexPositionMstHstSelectCurrentBondHoldingbyStockFund.PurchaseDateColumn) = value
                End Set
            End Property
            
            ''' <summary>
            ''' The row keeps no link between this date and the market value columns, so setting one
            ''' does not change the other.
            ''' </summary>
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Property MarketValueDate() As Date
                Get
                    Try 
                        Return CType(Me(Me.tablepvLorvoVexPositionMstHstSelectCurrentBondHoldingbyStockFund.MarketValueDateColumn),Date)
                    Catch e As Global.System.InvalidCastException
                        Throw New Global.System.Data.StrongTypingException("The value for column 'MarketValueDate' in table 'pvLorvoVexPositionMstHstSelectCurrentBo"& _ 
                                "ndHoldingbyStockFund' is DBNull.", e)
                    End Try
                End Get
                Set
                    ' Any Date from Date.MinValue to Date.MaxValue is accepted. The row does not
                    ' check it against the other date columns.
                    Me(Me.tablepvLorvoVexPositionMstHstSelectCurrentBondHoldingbyStockFund.MarketValueDateColumn) = value
                End Set
            End Property
            
            ''' <summary>
            ''' No check ties MaturityDate to PurchaseDate, so a maturity earlier than the purchase
            ''' is stored by this property without error.
            ''' </summary>
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Property MaturityDate() As Date
                Get
                    Try 
                        Return CType(Me(Me.tablepvLorvoVexPositionMstHstSelectCurrentBondHoldingbyStockFund.MaturityDateColumn),Date)
                    Catch e As Global.System.InvalidCastException
                        Throw New Global.System.Data.StrongTypingException("The value for column 'MaturityDate' in table 'pvLorvoVexPositionMstHstSelectCurrentBon"& _ 
                                "dHoldingbyStockFund' is DBNull.", e)
                    End Try
                End Get
                Set
                    ' This write fires the column-change events like any other write, so
                    ' validation handlers on the table can still reject it.
                    Me(Me.tablepvLorvoVexPositionMstHstSelectCurrentBondHoldingbyStockFund.MaturityDateColumn) = value
                End Set
            End Property
            
            ''' <summary>
            ''' qFundCode and FundName are separate columns. Setting one does not look up or update
            ''' the other.
            ''' </summary>
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Property qFundCode() As String
                Get
                    Try 
                        ' An empty qFundCode throws here, so code that filters or groups rows by
                        ' fund code must test the column first or skip those rows.
                        Return CType(Me(Me.tablepvLorvoVexPositionMstHstSelectCurrentBondHoldingbyStockFund.qFundCodeColumn),String)
                    Catch e As Global.System.InvalidCastException
                        Throw New Global.System.Data.StrongTypingException("The value for column 'qFundCode' in table 'pvLorvoVexPositionMstHstSelectCurrentBondHol"& _ 
                                "dingbyStockFund' is DBNull.", e)
                    End Try
                End Get
                Set
                    Me(Me.tablepvLorvoVexPositionMstHstSelectCurrentBondHoldingbyStockFund.qFundCodeColumn) = value
                End Set
            End Property
            
            ''' <summary>
            ''' FundName is a plain String column and follows the same read rule: test IsNull on its
            ''' column before this getter when the name may be missing.
            ''' </summary>
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Property FundName() As String
                Get
                    Try 
                        Return CType(Me(Me.tablepvLorvoVexPositionMstHstSelectCurrentBondHoldingbyStockFund.FundNameColumn),String)
                    Catch e As Global.System.InvalidCastException
                        Throw New Global.System.Data.StrongTypingException("The value for column 'FundName' in table 'pvLorvoVexPositionMstHstSelectCurrentBondHol"& _ 
                                "dingbyStockFund' is DBNull.", e)
                    End Try
                End Get
                Set
                    ' Text is stored with any leading or trailing spaces, so two names that differ
                    ' only in padding compare as different.
                    Me(Me.tablepvLorvoVexPositionMstHstSelectCurrentBondHoldingbyStockFund.FundNameColumn) = value
                End Set
            End Property
            
            ''' <summary>
            ''' An empty column throws on read, so code that groups rows by this value must test or
            ''' skip empty rows first.
            ''' </summary>
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Property qStockCode() As String
                Get
                    Try 
                        Return CType(Me(Me.tablepvLorvoVexPositionMstHstSelectCurrentBondHoldingbyStockFund.qStockCodeColumn),String)
                    Catch e As Global.System.InvalidCastException
                        Throw New Global.System.Data.StrongTypingException("The value for column 'qStockCode' in table 'pvLorvoVexPositionMstHstSelectCurrentBondHo"& _ 
                                "ldingbyStockFund' is DBNull.", e)
                    End Try
                End Get
                Set
                    ' The setter writes only this column. Codes in other columns of the row are
                    ' not checked against it.
                    Me(Me.tablepvLorvoVexPositionMstHstSelectCurrentBondHoldingbyStockFund.qStockCodeColumn) = value
                End Set
            End Property
            
            ''' <summary>
            ''' Decimal keeps about 28 significant digits. Arithmetic on these values throws
            ''' OverflowException, rather than losing digits, once a result passes about 7.9e28.
            ''' </summary>
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Property UnitFaceValue() As Decimal
                Get
                    Try 
                        ' Decimal columns keep exact base-10 amounts, so 0.1 stays exactly 0.1,
                        ' unlike the Double columns further down.
                        Return CType(Me(Me.tablepvLorvoVexPositionMstHstSelectCurrentBondHoldingbyStockFund.UnitFaceValueColumn),Decimal)
                    Catch e As Global.System.InvalidCastException
                        Throw New Global.System.Data.StrongTypingException("The value for column 'UnitFaceValue' in table 'pvLorvoVexPositionMstHstSelectCurrentBond"& _ 
                                "HoldingbyStockFund' is DBNull.", e)
                    End Try
                End Get
                Set
                    ' Assigning Nothing stores 0D, a real value, so IsNull on the column returns
                    ' False afterwards.
                    Me(Me.tablepvLorvoVexPositionMstHstSelectCurrentBondHoldingbyStockFund.UnitFaceValueColumn) = value
                End Set
            End Property
            
            ''' <summary>
            ''' CostSC and CostFC are two separate Decimal columns. The row keeps no relation
            ''' between them, so changing one leaves the other as it was.
            ''' </summary>
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Property CostSC() As Decimal
                Get
                    Try 
                        ' A stored Decimal comes back with its scale kept: 1.50 reads as 1.50, not
                        ' 1.5, which shows when it is turned into text.
                        Return CType(Me(Me.tablepvLorvoVexPositionMstHstSelectCurrentBondHoldingbyStockFund.CostSCColumn),Decimal)
                    Catch e As Global.System.InvalidCastException
                        Throw New Global.System.Data.StrongTypingException("The value for column 'CostSC' in table 'pvLorvoVexPositionMstHstSelectCurrentBondHold"& _ 
                                "ingbyStockFund' is DBNull.", e)
                    End Try
                End Get
                Set
                    Me(Me.tablepvLorvoVexPositionMstHstSelectCurrentBondHoldingbyStockFund.CostSCColumn) = value
                End Set
            End Property
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Property CostFC() As Decimal
                Get
                    Try 
                        Return CType(Me(Me.tablepvLorvoVexPositionMstHstSelectCurrentBondHoldingbyStockFund.CostFCColumn),Decimal)
                    Catch e As Global.System.InvalidCastException
                        Throw New Global.System.Data.StrongTypingException("The value for column 'CostFC' in table 'pvLorvoVexPositionMstHstSelectCurrentBondHoldi"& _ 
                                "ngbyStockFund' is DBNull.", e)
                    End Try
                End Get
                Set
                    Me(Me.tablepvLorvoVexPositionMstHstSelectCurrentBondHoldingbyStockFund.CostFCColumn) = value
                End Set
            End Property
            
            ''' <summary>
            ''' Status is a free String. This property does not limit it to a fixed set of values,
            ''' so compare it with the exact text the data holds.
            ''' </summary>
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Property Status() As String
                Get
                    Try 
                        ' A missing Status raises StrongTypingException, not an empty string, so
                        ' status checks need an IsNull test first.
                        Return CType(Me(Me.tablepvLorvoVexPositionMstHstSelectCurrentBondHoldingbyStockFund.StatusColumn),String)
                    Catch e As Global.System.InvalidCastException
                        Throw New Global.System.Data.StrongTypingException("The value for column 'Status' in table 'pvLorvoVexPositionMstHstSelectCurrentBondHoldi"& _ 
                                "ngbyStockFund' is DBNull.", e)
                    End Try
                End Get
                Set
                    Me(Me.tablepvLorvoVexPositionMstHstSelectCurrentBondHoldingbyStockFund.StatusColumn) = value
                End Set
            End Property
            
            ''' <summary>
            ''' Decimal like the cost columns. Sums of BookValue across rows stay exact as long as
            ''' they are done in Decimal and no Double column is mixed in.
            ''' </summary>
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Property BookValue() As Decimal
                Get
                    Try 
                        Return CType(Me(Me.tablepvLorvoVexPositionMstHstSelectCurrentBondHoldingbyStockFund.BookValueColumn),Decimal)
                    Catch e As Global.System.InvalidCastException
                        Throw New Global.System.Data.StrongTypingException("The value for column 'BookValue' in table 'pvLorvoVexPositionMstHstSelectCurrentBondHo"& _ 
                                "ldingbyStockFund' is DBNull.", e)
                    End Try
                End Get
                Set
                    Me(Me.tablepvLorvoVexPositionMstHstSelectCurrentBondHoldingbyStockFund.BookValueColumn) = value
                End Set
            End Property
            
            ''' <summary>
            ''' BookValue1Int is a Decimal column, read and written like BookValue. Values with a
            ''' fractional part are stored without rounding.
            ''' </summary>
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Property BookValue1Int() As Decimal
                Get
                    Try 
                        Return CType(Me(Me.tablepvLorvoVexPositionMstHstSelectCurrentBondHoldingbyStockFund.BookValue1IntColumn),Decimal)
                    Catch e As Global.System.InvalidCastException
                        Throw New Global.System.Data.StrongTypingException("The value for column 'BookValue1Int' in table 'pvLorvoVexPositionMstHstSelectCurrentB"& _ 
                                "ondHoldingbyStockFund' is DBNull.", e)
                    End Try
                End Get
                Set
                    Me(Me.tablepvLorvoVexPositionMstHstSelectCurrentBondHoldingbyStockFund.BookValue1IntColumn) = value
                End Set
            End Property
            
            ''' <summary>
            ''' MarketValueSC and MarketValueFC below are independent Decimal columns. Neither
            ''' setter derives or updates the other.
            ''' </summary>
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Property MarketValueSC() As Decimal
                Get
                    Try 
                        Return CType(Me(Me.tablepvLorvoVexPositionMstHstSelectCurrentBondHoldingbyStockFund.MarketValueSCColumn),Decimal)
                    Catch e As Global.System.InvalidCastException
                        Throw New Global.System.Data.StrongTypingException("The value for column 'MarketValueSC' in table 'pvLorvoVexPositionMstHstSelectCurrentBo"& _ 
                                "ndHoldingbyStockFund' is DBNull.", e)
                    End Try
                End Get
                Set
                    ' Assigning Nothing stores 0D, a value, and not an empty column.
                    Me(Me.tablepvLorvoVexPositionMstHstSelectCurrentBondHoldingbyStockFund.MarketValueSCColumn) = value
                End Set
            End Property
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Property MarketValueFC() As Decimal
                Get
                    Try 
                        ' Same Decimal read as MarketValueSC. An empty column throws, so totals
                        ' over many rows must skip or test empty cells first.
                        Return CType(Me(Me.tablepvLorvoVexPositionMstHstSelectCurrentBondHoldingbyStockFund.MarketValueFCColumn),Decimal)
                    Catch e As Global.System.InvalidCastException
                        Throw New Global.System.Data.StrongTypingException("The value for column 'MarketValueFC' in table 'pvLorvoVexPositionMstHstSelectCurrentBo"& _ 
                                "ndHoldingbyStockFund' is DBNull.", e)
                    End Try
                End Get
                Set
                    Me(Me.tablepvLorvoVexPositionMstHstSelectCurrentBondHoldingbyStockFund.MarketValueFCColumn) = value
                End Set
            End Property
            
            ''' <summary>
            ''' LastMarketValue is its own column. Setting MarketValueSC or MarketValueFC does not
            ''' copy anything into it.
            ''' </summary>
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Property LastMarketValue() As Decimal
                Get
                    Try 
                        Return CType(Me(Me.tablepvLorvoVexPositionMstHstSelectCurrentBondHoldingbyStockFund.LastMarketValueColumn),Decimal)
                    Catch e As Global.System.InvalidCastException
                        Throw New Global.System.Data.StrongTypingException("The value for column 'LastMarketValue' in table 'pvLorvoVexPositionMstHstSelectCurrent"& _ 
                                "BondHoldingbyStockFund' is DBNull.", e)
                    End Try
                End Get
                Set
                    ' The previous value is kept only in the row's original version, if it has
                    ' one. This setter does not move it anywhere else.
                    Me(Me.tablepvLorvoVexPositionMstHstSelectCurrentBondHoldingbyStockFund.LastMarketValueColumn) = value
                End Set
            End Property
            
            ''' <summary>
            ''' A NaN or an infinity passed to the setter is stored as a real value, so IsNull stays
            ''' False even though the number cannot be used in sums.
            ''' </summary>
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Property AccruedInterest() As Double
                Get
                    Try 
                        ' AccruedInterest is a Double, while the cost and value columns are
                        ' Decimal. A value such as 0.1 is held only approximately. In VB, adding
                        ' it to a Decimal column gives a Double, so the sum can differ in the last
                        ' digits from an all-Decimal sum.
                        Return CType(Me(Me.tablepvLorvoVexPositionMstHstSelectCurrentBondHoldingbyStockFund.AccruedInterestColumn),Double)
                    Catch e As Global.System.InvalidCastException
                        Throw New Global.System.Data.StrongTypingException("The value for column 'AccruedInterest' in table 'pvLorvoVexPositionMstHstSelectCurren"& _ 
                                "tBondHoldingbyStockFund' is DBNull.", e)
                    End Try
                End Get
                Set
                    ' The Double is stored as given. No rounding is applied here.
                    Me(Me.tablepvLorvoVexPositionMstHstSelectCurrentBondHoldingbyStockFund.AccruedInterestColumn) = value
                End Set
            End Property
            
            ''' <summary>
            ''' LCD and NCD below are separate Date columns. Neither setter checks its value against
            ''' the other, so an NCD before the LCD is stored without error.
            ''' </summary>
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Property LCD() As Date
                Get
                    Try 
                        ' As with the other date reads, an empty LCD throws here. Test its column
                        ' with IsNull before reading.
                        Return CType(Me(Me.tablepvLorvoVexPositionMstHstSelectCurrentBondHoldingbyStockFund.LCDColumn),Date)
                    Catch e As Global.System.InvalidCastException
                        Throw New Global.System.Data.StrongTypingException("The value for column 'LCD' in table 'pvLorvoVexPositionMstHstSelectCurrentBondHolding"& _ 
                                "byStockFund' is DBNull.", e)
                    End Try
                End Get
                Set
                    Me(Me.tablepvLorvoVexPositionMstHstSelectCurrentBondHoldingbyStockFund.LCDColumn) = value
                End Set
            End Property
            
            ''' <summary>
            ''' NCD follows the same read rule: an empty value raises StrongTypingException, so test
            ''' its column first.
            ''' </summary>
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Property NCD() As Date
                Get
                    Try 
                        Return CType(Me(Me.tablepvLorvoVexPositionMstHstSelectCurrentBondHoldingbyStockFund.NCDColumn),Date)
                    Catch e As Global.System.InvalidCastException
                        Throw New Global.System.Data.StrongTypingException("The value for column 'NCD' in table 'pvLorvoVexPositionMstHstSelectCurrentBondHolding"& _ 
                                "byStockFund' is DBNull.", e)
                    End Try
                End Get
                Set
                    Me(Me.tablepvLorvoVexPositionMstHstSelectCurrentBondHoldingbyStockFund.NCDColumn) = value
                End Set
            End Property
            
            ''' <summary>
            ''' The setter takes a Short. Under Option Strict Off, an Integer passed by a caller is
            ''' narrowed at the call, and a value such as 40000 then raises OverflowException unless
            ''' integer overflow checks are turned off for the project.
            ''' </summary>
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Property UTFlag() As Short
                Get
                    Try 
                        ' UTFlag is a Short, range -32768 to 32767, not a Boolean, despite its
                        ' name. Compare it with numeric values.
                        Return CType(Me(Me.tablepvLorvoVexPositionMstHstSelectCurrentBondHoldingbyStockFund.UTFlagColumn),Short)
                    Catch e As Global.System.InvalidCastException
                        Throw New Global.System.Data.StrongTypingException("The value for column 'UTFlag' in table 'pvLorvoVexPositionMstHstSelectCurrentBondHold"& _ 
                                "ingbyStockFund' is DBNull.", e)
                    End Try
                End Get
                Set
                    ' Assigning Nothing stores 0, which is a value, not an empty column.
                    Me(Me.tablepvLorvoVexPositionMstHstSelectCurrentBondHoldingbyStockFund.UTFlagColumn) = value
                End Set
            End Property
            
            ''' <summary>
            ''' Double column like AccruedInterest. A NaN stored here makes every = and &lt;
            ''' comparison against it False, including NaN = NaN.
            ''' </summary>
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Property PurchaseYTM() As Double
                Get
                    Try 
                        ' PurchaseYTM is a Double like AccruedInterest. Testing yields with = can
                        ' fail on values that differ only in the last binary digit; for example,
                        ' 0.1 + 0.2 is not equal to 0.3.
                        Return CType(Me(Me.tablepvLorvoVexPositionMstHstSelectCurrentBondHoldingbyStockFund.PurchaseYTMColumn),Double)
                    Catch e As Global.System.InvalidCastException
                        Throw New Global.System.Data.StrongTypingException("The value for column 'PurchaseYTM' in table 'pvLorvoVexPositionMstHstSelectCurrentBon"& _ 
                                "dHoldingbyStockFund' is DBNull.", e)
                    End Try
                End Get
                Set
                    ' The yield is written as given, with no range check, so negative or very
                    ' large Double values are kept as they are.
                    Me(Me.tablepvLorvoVexPositionMstHstSelectCurrentBondHoldingbyStockFund.PurchaseYTMColumn) = value
                End Set
            End Property
            
        End Class
        
    End Class
    
End Namespace
