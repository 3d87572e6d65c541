' Gives typed access to the columns of two row types held by the DsProGenBo dataset. The first row
' type pairs each nullable column with a check and a clearer: each Is...Null function asks
' DataRow.IsNull about that column, and each Set...Null sub stores DBNull.Value there, after which
' the check returns True. The second row type stores its owning typed table in its constructor,
' and every property then goes through that table's DataColumn objects. Each getter converts the
' stored Object to the property's type and turns a failed DBNull cast into a
' StrongTypingException, while each setter writes straight through the DataRow indexer. Option
' Strict Off lets callers assign other numeric types to these properties, and those conversions
' are checked only at run time.
Option Strict Off
Option Explicit On

Imports System
Imports System.Data
Imports System.Xml.Serialization

Namespace RS_SysaVel
    
    Partial Public Class DsProGenBo
        Inherits System.Data.DataSet
        
        Partial Public Class pvLorvoVexPositionMstHstGetFWDHoldingForMaturityRow
            Inherits System.Data.DataRow
            
            ''' <summary>
            ''' DebuggerNonUserCode makes the debugger step over this member. Returns True only
            ''' while qCurrencyPair holds DBNull, so a caller can test the row before any typed read
            ''' of the column, because a typed value cannot carry a database null.
            ''' </summary>
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Function IsqCurrencyPairNull() As Boolean
                ' The DataColumn comes from the cached typed table field, so no lookup by column
                ' name happens on each call. IsNull inspects the row's default version of the
                ' value.
                Return Me.IsNull(Me.tablepvLorvoVexPositionMstHstGetFWDHoldingForMaturity.qCurrencyPairColumn)
            End Function
            
            ''' <summary>
            ''' Clears qCurrencyPair so that IsqCurrencyPairNull reports True afterwards. This is
            ''' the only shown way to put a null into this column, and it is still subject to the
            ''' column's AllowDBNull setting.
            ''' </summary>
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Sub SetqCurrencyPairNull()
                ' System.Convert.DBNull is the same singleton as DBNull.Value, so this stores
                ' exactly what IsNull tests for.
                Me(Me.tablepvLorvoVexPositionMstHstGetFWDHoldingForMaturity.qCurrencyPairColumn) = System.Convert.DBNull
            End Sub
            
            ''' <summary>
            ''' Same test for qDerType. Only a stored DBNull counts as null here, and any real
            ''' value, including a zero or a default, makes this return False.
            ''' </summary>
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Function IsqDerTypeNull() As Boolean
                ' Goes through the same cached table field as every other member of this row, so
                ' that field must be set before any call reaches this line.
                Return Me.IsNull(Me.tablepvLorvoVexPositionMstHstGetFWDHoldingForMaturity.qDerTypeColumn)
            End Function
            
            ''' <summary>
            ''' Writing DBNull through the indexer raises the table's ColumnChanging and
            ''' ColumnChanged events, just as an ordinary value write does.
            ''' </summary>
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Sub SetqDerTypeNull()
                ' On an attached row in the Unchanged state, this write moves RowState to
                ' Modified, so a later update pass will treat the row as changed.
                Me(Me.tablepvLorvoVexPositionMstHstGetFWDHoldingForMaturity.qDerTypeColumn) = System.Convert.DBNull
            End Sub
            
            ''' <summary>
            ''' Lets a caller tell an absent FixingPrice apart from any stored value, which a typed
            ''' read alone cannot do, because such a read fails on DBNull instead of returning a
            ''' marker.
            ''' </summary>
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Function IsFixingPriceNull() As Boolean
                ' The result reflects the value as it stands now, including edits that have not
                ' been accepted, because IsNull reads the default row version.
                Return Me.IsNull(Me.tablepvLorvoVexPositionMstHstGetFWDHoldingForMaturity.FixingPriceColumn)
            End Function
            
            ''' <summary>
            ''' Sets FixingPrice to DBNull. Calling it twice leaves the same state as calling it
            ''' once, because the second write stores the same DBNull again.
            ''' </summary>
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Sub SetFixingPriceNull()
                ' On a deleted row the indexer throws DeletedRowInaccessibleException, and nothing
                ' here catches it.
                Me(Me.tablepvLorvoVexPositionMstHstGetFWDHoldingForMaturity.FixingPriceColumn) = System.Convert.DBNull
            End Sub
            
            ''' <summary>
            ''' Checks iCalcMethod for DBNull. It is the check to call before any code branches on
            ''' this column's value.
            ''' </summary>
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Function IsiCalcMethodNull() As Boolean
                ' Only the column identity is passed in, so the test costs no conversion and
                ' cannot raise a cast error the way a typed read of a null field does.
                Return Me.IsNull(Me.tablepvLorvoVexPositionMstHstGetFWDHoldingForMaturity.iCalcMethodColumn)
            End Function
            
            ''' <summary>
            ''' Clears iCalcMethod. Inside a BeginEdit/EndEdit block the change stays proposed until
            ''' EndEdit, and CancelEdit undoes it.
            ''' </summary>
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Sub SetiCalcMethodNull()
                ' Follows the same DBNull write pattern as the other Set...Null subs in this row,
                ' with only the column object differing.
                Me(Me.tablepvLorvoVexPositionMstHstGetFWDHoldingForMaturity.iCalcMethodColumn) = System.Convert.DBNull
            End Sub
            
            ''' <summary>
            ''' Reports whether ValCode holds DBNull, following the same pattern as the other checks
            ''' in this row.
            ''' </summary>
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Function IsValCodeNull() As Boolean
                ' Reads through the typed table's ValCodeColumn, so a renamed column only has to
                ' change in the table type, not here.
                Return Me.IsNull(Me.tablepvLorvoVexPositionMstHstGetFWDHoldingForMaturity.ValCodeColumn)
            End Function
            
            ''' <summary>
            ''' Clears ValCode. Any constraint or event handler on the table sees this as an
            ''' ordinary column change.
            ''' </summary>
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Sub SetValCodeNull()
                ' Stores DBNull into ValCode through the DataRow indexer.
                Me(Me.tablepvLorvoVexPositionMstHstGetFWDHoldingForMaturity.ValCodeColumn) = System.Convert.DBNull
            End Sub
            
            ''' <summary>
            ''' Reports whether ReferenceNo holds DBNull. A True result means that no value of any
            ''' kind is stored, not a default value.
            ''' </summary>
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Function IsReferenceNoNull() As Boolean
                ' Same IsNull test, here applied to ReferenceNoColumn.
                Return Me.IsNull(Me.tablepvLorvoVexPositionMstHstGetFWDHoldingForMaturity.ReferenceNoColumn)
            End Function
            
            ''' <summary>
            ''' Clears ReferenceNo so that IsReferenceNoNull returns True until a value is written
            ''' again.
            ''' </summary>
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Sub SetReferenceNoNull()
                ' The write goes through the default indexer Me(...), which takes a DataColumn and
                ' avoids a name lookup.
                Me(Me.tablepvLorvoVexPositionMstHstGetFWDHoldingForMaturity.ReferenceNoColumn) = System.Convert.DBNull
            End Sub
            
            ''' <summary>
            ''' Reports whether qVoucherID holds DBNull. It is the last of this row's
            ''' check-and-clear pairs.
            ''' </summary>
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Function IsqVoucherIDNull() As Boolean
                ' Same IsNull test on qVoucherIDColumn of the cached table.
                Return Me.IsNull(Me.tablepvLorvoVexPositionMstHstGetFWDHoldingForMaturity.qVoucherIDColumn)
            End Function
            
            ''' <summary>
            ''' Clears qVoucherID. Like the other clearers here, it returns nothing and leaves
            ''' validation to the DataRow and its table.
            ''' </summary>
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Sub SetqVoucherIDNull()
                ' Writes DBNull.Value, through its Convert.DBNull alias, into qVoucherIDColumn.
                Me(Me.tablepvLorvoVexPositionMstHstGetFWDHoldingForMaturity.qVoucherIDColumn) = System.Convert.DBNull
            End Sub
        End Class
        
        '''<summary>
        '''Represents strongly named DataRow class.
        '''</summary>
        Partial Public Class pvLorvoVexPositionMstHstSelectCurrentBondHoldingbyStockFundRow
            Inherits System.Data.DataRow
            
            ''' <summary>
            ''' The constructor is Friend, so rows are created by the table through a DataRowBuilder
            ''' and not with New from outside this assembly. The typed table is cast once here and
            ''' kept, so every property below can reach its DataColumn objects directly.
            ''' </summary>
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Friend Sub New(ByVal rb As System.Data.DataRowBuilder)
                ' This call must come first, because the base constructor attaches the row to its
                ' table, and Me.Table is only usable after it.
                MyBase.New(rb)
                ' CType throws InvalidCastException if the builder belongs to a table of another
                ' type. The stored field is what every accessor in this row dereferences, so a
                ' failure here leaves a row that cannot be used.
                Me.tablepvLorvoVexPositionMstHstSelectCurrentBondHoldingbyStockFund = CType(Me.Table,pvLorvoVexPositionMstHstSelectCurrentBondHoldingbyStockFundDataTable)
            End Sub
            
            ''' <summary>
            ''' Integer view of qMasterFlag. Because Integer cannot hold DBNull, a missing value
            ''' makes the getter throw instead of returning 0, so callers must test for DBNull
            ''' first, for example with IsNull on the column.
            ''' </summary>
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Property qMasterFlag() As Integer
                Get
                    ' The Try exists only to turn the cast failure into a StrongTypingException.
                    ' Other exceptions pass through unchanged, such as
                    ' DeletedRowInaccessibleException from reading a deleted row.
                    Try 
                        ' With Option Strict Off, CType on an Object runs the runtime conversion.
                        ' For a stored DBNull that conversion throws InvalidCastException, which
                        ' is what the Catch below depends on.
                        Return CType(Me(Me.tablepvLorvoVexPositionMstHstSelectCurrentBondHoldingbyStockFund.qMasterFlagColumn),Integer)
                    Catch e As System.InvalidCastException
                        ' The message is split mid-word across two source lines and joined again
                        ' by &, which gives one sentence naming qMasterFlag and this table. The
                        ' original exception is kept as InnerException.
                        Throw New System.Data.StrongTypingException("The value for column 'qMasterFlag' in table 'pvLorvoVexPositionMstHstSelectCurrentBond"& _ 
                                "HoldingbyStockFund' is DBNull.", e)
                    End Try
                End Get
                Set
                    ' Assigning Nothing here stores 0, not DBNull, because Nothing converts to the
                    ' Integer default before the setter runs, so this property cannot clear the
                    ' column.
                    Me(Me.tablepvLorvoVexPositionMstHstSelectCurrentBondHoldingbyStockFund.qMasterFlagColumn) = value
                End Set
            End Property
            
            ''' <summary>
            ''' Date view of HistoryDate. A stored DBNull raises StrongTypingException rather than
            ''' producing Date's default value.
            ''' </summary>
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Property HistoryDate() As Date
                Get
                    Try 
                        ' CType on the Object value succeeds only for a value the runtime can
                        ' convert to Date. DBNull cannot be converted, so it fails into the Catch.
                        Return CType(Me(Me.tablepvLorvoVexPositionMstHstSelectCurrentBondHoldingbyStockFund.HistoryDateColumn),Date)
                    Catch e As System.InvalidCastException
                        Throw New System.Data.StrongTypingException("The value for column 'HistoryDate' in table 'pvLorvoVexPositionMstHstSelectCurrentBond"& _ 
                                "HoldingbyStockFund' is DBNull.", e)
                    End Try
                End Get
                Set
                    ' Writing Nothing stores Date's default value, so this setter cannot mark the
                    ' column as missing.
                    Me(Me.tablepvLorvoVexPositionMstHstSelectCurrentBondHoldingbyStockFund.HistoryDateColumn) = value
                End Set
            End Property
            
            ''' <summary>
            ''' String view of ParcelID. String can be Nothing, but a stored DBNull is not mapped to
            ''' Nothing: the cast fails and a StrongTypingException follows.
            ''' </summary>
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Property ParcelID() As String
                Get
                    Try 
                        ' Strings get no special handling compared with the value-type columns:
                        ' DBNull fails the same cast.
                        Return CType(Me(Me.tablepvLorvoVexPositionMstHstSelectCurrentBondHoldingbyStockFund.ParcelIDColumn),String)
                    Catch e As System.InvalidCastException
                        Throw New System.Data.StrongTypingException("The value for column 'ParcelID' in table 'pvLorvoVexPositionMstHstSelectCurrentBondHol"& _ 
                                "dingbyStockFund' is DBNull.", e)
                    End Try
                End Get
                Set
                    ' The new ParcelID goes through the indexer, so the column's own rules, such
                    ' as MaxLength, apply at this point.
                    Me(Me.tablepvLorvoVexPositionMstHstSelectCurrentBondHoldingbyStockFund.ParcelIDColumn) = value
                End Set
            End Property
            
            ''' <summary>
            ''' String view of qMasterID, which follows the ParcelID pattern in every respect.
            ''' </summary>
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Property qMasterID() As String
                Get
                    Try 
                        Return CType(Me(Me.tablepvLorvoVexPositionMstHstSelectCurrentBondHoldingbyStockFund.qMasterIDColumn),String)
                    Catch e As System.InvalidCastException
                        ' If the column is DBNull, reading row.qMasterID throws
                        ' StrongTypingException with the message "The value for column 'qMasterID'
                        ' in table '...' is DBNull.", and the InvalidCastException is its
                        ' InnerException.
                        Throw New System.Data.StrongTypingException("The value for column 'qMasterID' in table 'pvLorvoVexPositionMstHstSelectCurrentBondHol"& _ 
                                "dingbyStockFund' is DBNull.", e)
                    End Try
                End Get
                Set
                    Me(Me.tablepvLorvoVexPositionMstHstSelectCurrentBondHoldingbyStockFund.qMasterIDColumn) = value
                End Set
            End Property
            
            ''' <summary>
            ''' Date view of PurchaseDate. It throws on DBNull like the other Date properties of
            ''' this row.
            ''' </summary>
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Property PurchaseDate() As Date
                Get
                    Try 
                        Return CType(Me(Me.tablepvLorvoVexPositionMstHstSelectCurrentBondHoldingbyStockFund.PurchaseDateColumn),Date)
                    Catch e As System.InvalidCastException
                        Throw New System.Data.StrongTypingException("The value for column 'PurchaseDate' in table 'pvLorvoVexPositionMstHstSelectCurrentBond"& _ 
                                "HoldingbyStockFund' is DBNull.", e)
                    End Try
                End Get
                Set
                    ' Stores the Date boxed into PurchaseDateColumn, which raises the table's
                    ' column-change events.
                    Me(Me.tablepvLorvoVexPositionMstHstSelectCurrentBondHoldingbyStockFund.PurchaseDateColumn) = value
                End Set
            End Property
            
            ''' <summary>
            ''' Date view of MarketValueDate, read and written through the cached table's column
            ''' object.
            ''' </summary>
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Property MarketValueDate() As Date
                Get
                    Try 
                        Return CType(Me(Me.tablepvLorvoVexPositionMstHstSelectCurrentBondHoldingbyStockFund.MarketValueDateColumn),Date)
                    Catch e As System.InvalidCastException
                        Throw New System.Data.StrongTypingException("The value for column 'MarketValueDate' in table 'pvLorvoVexPositionMstHstSelectCurrentBo"& _ 
                                "ndHoldingbyStockFund' is DBNull.", e)
                    End Try
                End Get
                Set
                    Me(Me.tablepvLorvoVexPositionMstHstSelectCurrentBondHoldingbyStockFund.MarketValueDateColumn) = value
                End Set
            End Property
            
            ''' <summary>
            ''' Date view of MaturityDate. If a row's MaturityDate holds DBNull, reading it throws
            ''' StrongTypingException with the column and table named in the message.
            ''' </summary>
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Property MaturityDate() As Date
                Get
                    Try 
                        ' The cast is the only step that can fail for a null value, which is why
                        ' the Try wraps this single statement.
                        Return CType(Me(Me.tablepvLorvoVexPositionMstHstSelectCurrentBondHoldingbyStockFund.MaturityDateColumn),Date)
                    Catch e As System.InvalidCastException
                        Throw New System.Data.StrongTypingException("The value for column 'MaturityDate' in table 'pvLorvoVexPositionMstHstSelectCurrentBond"& _ 
                                "HoldingbyStockFund' is DBNull.", e)
                    End Try
                End Get
                Set
                    Me(Me.tablepvLorvoVexPositionMstHstSelectCurrentBondHoldingbyStockFund.MaturityDateColumn) = value
                End Set
            End Property
            
            ''' <summary>
            ''' String view of qFundCode. The getter returns the stored text unchanged and throws on
            ''' DBNull.
            ''' </summary>
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Property qFundCode() As String
                Get
                    Try 
                        Return CType(Me(Me.tablepvLorvoVexPositionMstHstSelectCurrentBondHoldingbyStockFund.qFundCodeColumn),String)
                    Catch e As System.InvalidCastException
                        Throw New System.Data.StrongTypingException("The value for column 'qFundCode' in table 'pvLorvoVexPositionMstHstSelectCurrentBondHol"& _ 
                                "dingbyStockFund' is DBNull.", e)
                    End Try
                End Get
                Set
                    Me(Me.tablepvLorvoVexPositionMstHstSelectCurrentBondHoldingbyStockFund.qFundCodeColumn) = value
                End Set
            End Property
            
            ''' <summary>
            ''' String view of FundName, following the same read-convert-or-throw pattern.
            ''' </summary>
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Property FundName() As String
                Get
                    Try 
                        Return CType(Me(Me.tablepvLorvoVexPositionMstHstSelectCurrentBondHoldingbyStockFund.FundNameColumn),String)
                    Catch e As System.InvalidCastException
                        Throw New System.Data.StrongTypingException("The value for column 'FundName' in table 'pvLorvoVexPositionMstHstSelectCurrentBondHol"& _ 
                                "dingbyStockFund' is DBNull.", e)
                    End Try
                End Get
                Set
                    Me(Me.tablepvLorvoVexPositionMstHstSelectCurrentBondHoldingbyStockFund.FundNameColumn) = value
                End Set
            End Property
            
            ''' <summary>
            ''' String view of qStockCode, with the same DBNull rule as the other String properties.
            ''' </summary>
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Property qStockCode() As String
                Get
                    Try 
                        Return CType(Me(Me.tablepvLorvoVexPositionMstHstSelectCurrentBondHoldingbyStockFund.qStockCodeColumn),String)
                    Catch e As System.InvalidCastException
                        Throw New System.Data.StrongTypingException("The value for column 'qStockCode' in table 'pvLorvoVexPositionMstHstSelectCurrentBondHol"& _ 
                                "dingbyStockFund' is DBNull.", e)
                    End Try
                End Get
                Set
                    Me(Me.tablepvLorvoVexPositionMstHstSelectCurrentBondHoldingbyStockFund.qStockCodeColumn) = value
                End Set
            End Property
            
            ''' <summary>
            ''' Decimal view of UnitFaceValue. Under Option Strict Off a Double can be assigned
            ''' here. For example, 0.1 converts to 0.1D, while a Double beyond Decimal's range of
            ''' about 7.9E+28 throws OverflowException at the call site before the row is touched.
            ''' </summary>
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Property UnitFaceValue() As Decimal
                Get
                    Try 
                        ' A stored Decimal comes back exactly as stored, and only DBNull reaches
                        ' the Catch.
                        Return CType(Me(Me.tablepvLorvoVexPositionMstHstSelectCurrentBondHoldingbyStockFund.UnitFaceValueColumn),Decimal)
                    Catch e As System.InvalidCastException
                        Throw New System.Data.StrongTypingException("The value for column 'UnitFaceValue' in table 'pvLorvoVexPositionMstHstSelectCurrentBo"& _ 
                                "ndHoldingbyStockFund' is DBNull.", e)
                    End Try
                End Get
                Set
                    Me(Me.tablepvLorvoVexPositionMstHstSelectCurrentBondHoldingbyStockFund.UnitFaceValueColumn) = value
                End Set
            End Property
            
            ''' <summary>
            ''' Decimal view of CostSC. Like every value-type property here, it cannot represent a
            ''' missing value and throws on DBNull.
            ''' </summary>
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Property CostSC() As Decimal
                Get
                    Try 
                        Return CType(Me(Me.tablepvLorvoVexPositionMstHstSelectCurrentBondHoldingbyStockFund.CostSCColumn),Decimal)
                    Catch e As System.InvalidCastException
                        Throw New System.Data.StrongTypingException("The value for column 'CostSC' in table 'pvLorvoVexPositionMstHstSelectCurrentBondHoldin"& _ 
                                "gbyStockFund' is DBNull.", e)
                    End Try
                End Get
                Set
                    Me(Me.tablepvLorvoVexPositionMstHstSelectCurrentBondHoldingbyStockFund.CostSCColumn) = value
                End Set
            End Property
            
            ''' <summary>
            ''' Decimal view of CostFC, with the same read and write rules as CostSC.
            ''' </summary>
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Property CostFC() As Decimal
                Get
                    Try 
                        Return CType(Me(Me.tablepvLorvoVexPositionMstHstSelectCurrentBondHoldingbyStockFund.CostFCColumn),Decimal)
                    Catch e As System.InvalidCastException
                        Throw New System.Data.StrongTypingException("The value for column 'CostFC' in table 'pvLorvoVexPositionMstHstSelectCurrentBondHoldin"& _ 
                                "gbyStockFund' is DBNull.", e)
                    End Try
                End Get
                Set
                    Me(Me.tablepvLorvoVexPositionMstHstSelectCurrentBondHoldingbyStockFund.CostFCColumn) = value
                End Set
            End Property
            
            ''' <summary>
            ''' String view of Status. Callers that compare it must first make sure the column isn't
            ''' DBNull, or the read throws.
            ''' </summary>
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Property Status() As String
                Get
                    Try 
                        Return CType(Me(Me.tablepvLorvoVexPositionMstHstSelectCurrentBondHoldingbyStockFund.StatusColumn),String)
                    Catch e As System.InvalidCastException
                        Throw New System.Data.StrongTypingException("The value for column 'Status' in table 'pvLorvoVexPositionMstHstSelectCurrentBondHoldi"& _ 
                                "ngbyStockFund' is DBNull.", e)
                    End Try
                End Get
                Set
                    Me(Me.tablepvLorvoVexPositionMstHstSelectCurrentBondHoldingbyStockFund.StatusColumn) = value
                End Set
            End Property
            
            ''' <summary>
            ''' Decimal view of BookValue. Sums of Decimal properties stay in Decimal, so no binary
            ''' rounding enters them.
            ''' </summary>
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Property BookValue() As Decimal
                Get
                    Try 
                        Return CType(Me(Me.tablepvLorvoVexPositionMstHstSelectCurrentBondHoldingbyStockFund.BookValueColumn),Decimal)
                    Catch e As System.InvalidCastException
                        Throw New System.Data.StrongTypingException("The value for column 'BookValue' in table 'pvLorvoVexPositionMstHstSelectCurrentBondHold"& _ 
                                "ingbyStockFund' is DBNull.", e)
                    End Try
                End Get
                Set
                    Me(Me.tablepvLorvoVexPositionMstHstSelectCurrentBondHoldingbyStockFund.BookValueColumn) = value
                End Set
            End Property
            
            ''' <summary>
            ''' Decimal view of BookValue1Int, despite its name; its values are not limited to whole
            ''' numbers by this property.
            ''' </summary>
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Property BookValue1Int() As Decimal
                Get
                    Try 
                        Return CType(Me(Me.tablepvLorvoVexPositionMstHstSelectCurrentBondHoldingbyStockFund.BookValue1IntColumn),Decimal)
                    Catch e As System.InvalidCastException
                        Throw New System.Data.StrongTypingException("The value for column 'BookValue1Int' in table 'pvLorvoVexPositionMstHstSelectCurrentBond"& _ 
                                "HoldingbyStockFund' is DBNull.", e)
                    End Try
                End Get
                Set
                    Me(Me.tablepvLorvoVexPositionMstHstSelectCurrentBondHoldingbyStockFund.BookValue1IntColumn) = value
                End Set
            End Property
            
            ''' <summary>
            ''' Decimal view of MarketValueSC.
            ''' </summary>
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Property MarketValueSC() As Decimal
                Get
                    Try 
                        Return CType(Me(Me.tablepvLorvoVexPositionMstHstSelectCurrentBondHoldingbyStockFund.MarketValueSCColumn),Decimal)
                    Catch e As System.InvalidCastException
                        Throw New System.Data.StrongTypingException("The value for column 'MarketValueSC' in table 'pvLorvoVexPositionMstHstSelectCurrentBond"& _ 
                                "HoldingbyStockFund' is DBNull.", e)
                    End Try
                End Get
                Set
                    Me(Me.tablepvLorvoVexPositionMstHstSelectCurrentBondHoldingbyStockFund.MarketValueSCColumn) = value
                End Set
            End Property
            
            ''' <summary>
            ''' Decimal view of MarketValueFC.
            ''' </summary>
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Property MarketValueFC() As Decimal
                Get
                    Try 
                        Return CType(Me(Me.tablepvLorvoVexPositionMstHstSelectCurrentBondHoldingbyStockFund.MarketValueFCColumn),Decimal)
                    Catch e As System.InvalidCastException
                        Throw New System.Data.StrongTypingException("The value for column 'MarketValueFC' in table 'pvLorvoVexPositionMstHstSelectCurrentBond"& _ 
                                "HoldingbyStockFund' is DBNull.", e)
                    End Try
                End Get
                Set
                    Me(Me.tablepvLorvoVexPositionMstHstSelectCurrentBondHoldingbyStockFund.MarketValueFCColumn) = value
                End Set
            End Property
            
            ''' <summary>
            ''' Decimal view of LastMarketValue. Assigning Nothing stores 0D rather than DBNull.
            ''' </summary>
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Property LastMarketValue() As Decimal
                Get
                    Try 
                        Return CType(Me(Me.tablepvLorvoVexPositionMstHstSelectCurrentBondHoldingbyStockFund.LastMarketValueColumn),Decimal)
                    Catch e As System.InvalidCastException
                        Throw New System.Data.StrongTypingException("The value for column 'LastMarketValue' in table 'pvLorvoVexPositionMstHstSelectCurrentB"& _ 
                                "ondHoldingbyStockFund' is DBNull.", e)
                    End Try
                End Get
                Set
                    Me(Me.tablepvLorvoVexPositionMstHstSelectCurrentBondHoldingbyStockFund.LastMarketValueColumn) = value
                End Set
            End Property
            
            ''' <summary>
            ''' Double view of AccruedInterest, unlike the Decimal value columns around it. An
            ''' expression such as BookValue + AccruedInterest is evaluated in Double, because
            ''' Decimal widens to Double, so the result carries binary floating-point rounding.
            ''' </summary>
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Property AccruedInterest() As Double
                Get
                    Try 
                        ' A DBNull here fails the Double cast and becomes a StrongTypingException,
                        ' the same as for the Decimal columns.
                        Return CType(Me(Me.tablepvLorvoVexPositionMstHstSelectCurrentBondHoldingbyStockFund.AccruedInterestColumn),Double)
                    Catch e As System.InvalidCastException
                        Throw New System.Data.StrongTypingException("The value for column 'AccruedInterest' in table 'pvLorvoVexPositionMstHstSelectCurrentBon"& _ 
                                "dHoldingbyStockFund' is DBNull.", e)
                    End Try
                End Get
                Set
                    Me(Me.tablepvLorvoVexPositionMstHstSelectCurrentBondHoldingbyStockFund.AccruedInterestColumn) = value
                End Set
            End Property
            
            ''' <summary>
            ''' Date view of LCD, with the same DBNull rule as the other Date properties.
            ''' </summary>
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Property LCD() As Date
                Get
                    Try 
                        Return CType(Me(Me.tablepvLorvoVexPositionMstHstSelectCurrentBondHoldingbyStockFund.LCDColumn),Date)
                    Catch e As System.InvalidCastException
                        Throw New System.Data.StrongTypingException("The value for column 'LCD' in table 'pvLorvoVexPositionMstHstSelectCurrentBondHoldingb"& _ 
                                "yStockFund' is DBNull.", e)
                    End Try
                End Get
                Set
                    Me(Me.tablepvLorvoVexPositionMstHstSelectCurrentBondHoldingbyStockFund.LCDColumn) = value
                End Set
            End Property
            
            ''' <summary>
            ''' Date view of NCD. It is read and written exactly like LCD.
            ''' </summary>
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Property NCD() As Date
                Get
                    Try 
                        Return CType(Me(Me.tablepvLorvoVexPositionMstHstSelectCurrentBondHoldingbyStockFund.NCDColumn),Date)
                    Catch e As System.InvalidCastException
                        Throw New System.Data.StrongTypingException("The value for column 'NCD' in table 'pvLorvoVexPositionMstHstSelectCurrentBondHoldingby"& _ 
                                "StockFund' is DBNull.", e)
                    End Try
                End Get
                Set
                    Me(Me.tablepvLorvoVexPositionMstHstSelectCurrentBondHoldingbyStockFund.NCDColumn) = value
                End Set
            End Property
            
            ''' <summary>
            ''' Short view of UTFlag, whose range is -32768 to 32767. With Option Strict Off,
            ''' assigning an Integer such as 40000 compiles but throws OverflowException at run time
            ''' before the setter stores anything.
            ''' </summary>
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Property UTFlag() As Short
                Get
                    Try 
                        Return CType(Me(Me.tablepvLorvoVexPositionMstHstSelectCurrentBondHoldingbyStockFund.UTFlagColumn),Short)
                    Catch e As System.InvalidCastException
                        Throw New System.Data.StrongTypingException("The value for column 'UTFlag' in table 'pvLorvoVexPositionMstHstSelectCurrentBondHoldin"& _ 
                                "gbyStockFund' is DBNull.", e)
                    End Try
                End Get
                Set
                    ' Only values that already fit in Short reach this write, because the
                    ' conversion happens when the argument is passed.
                    Me(Me.tablepvLorvoVexPositionMstHstSelectCurrentBondHoldingbyStockFund.UTFlagColumn) = value
                End Set
            End Property
            
            ''' <summary>
            ''' Double view of PurchaseYTM, which, like AccruedInterest, uses floating point rather
            ''' than Decimal.
            ''' </summary>
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Property PurchaseYTM() As Double
                Get
                    Try 
                        Return CType(Me(Me.tablepvLorvoVexPositionMstHstSelectCurrentBondHoldingbyStockFund.PurchaseYTMColumn),Double)
                    Catch e As System.InvalidCastException
                        Throw New System.Data.StrongTypingException("The value for column 'PurchaseYTM' in table 'pvLorvoVexPositionMstHstSelectCurrentBondH"& _ 
                                "oldingbyStockFund' is DBNull.", e)
                    End Try
                End Get
                Set
                    ' Stores the Double into PurchaseYTMColumn. This is the last setter of the row
                    ' and follows the same write-through pattern as the others.
                    Me(Me.tablepvLorvoVexPositionMstHstSelectCurrentBondHoldingbyStockFund.PurchaseYTMColumn) = value
                End Set
            End Property
            
        End Class
        
    End Class
    
End Namespace
