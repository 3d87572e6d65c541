' Gives typed read and write access to two row shapes of the DsProGenBo data set: dated rows keyed
' by GL code, fund and currency that carry debit, credit and two optional amounts, and dated
' position rows that carry cost, market value, gain, ratio and yield columns. Each row class is
' created by its owning table through a DataRowBuilder and keeps that table in a typed field at
' construction. Every property reads and writes through that table's column objects via the
' DataRow indexer. Reads cast the stored object to the property's type. Only ServAmt and GSTAmt
' offer null tests and null setters.
Option Strict Off
Option Explicit On

Imports System.Xml.Serialization

Namespace RS_LimitEngine
    
    Partial Public Class DsProGenBo
        Inherits System.Data.DataSet
        
        '''<summary>
        '''Represents strongly named DataRow class.
        '''</summary>
        Partial Public Class pvLorvoVexDailyTrialBalanceMstGetGSTRow
            Inherits System.Data.DataRow
            
            ''' <summary>
            ''' Can only be called from inside this assembly with a DataRowBuilder, so new rows come
            ''' from the owning table's row factory and not from outside code. Every accessor below
            ''' depends on the typed table field being set here, so that field must be assigned
            ''' before any property is used.
            ''' </summary>
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Friend Sub New(ByVal rb As System.Data.DataRowBuilder)
                ' The base DataRow constructor ties this row to its table and column set, and
                ' Me.Table is only valid after it runs, so this call must come before the cast on
                ' the next line.
                MyBase.New(rb)
                ' Casting Me.Table to the typed table lets the accessors below reach column
                ' objects such as TBDateColumn without a lookup by name on each call; if the row
                ' were built for a table of another type, this cast would throw
                ' InvalidCastException and no row would exist.
                Me.tablepvLorvoVexDailyTrialBalanceMstGetGST = CType(Me.Table,pvLorvoVexDailyTrialBalanceMstGetGSTDataTable)
            End Sub

            ''' <summary>
            ''' Has no null guard, so reading it from a row whose TBDate cell holds DBNull fails
            ''' with InvalidCastException instead of the StrongTypingException that ServAmt and
            ''' GSTAmt raise.
            ''' </summary>
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Property TBDate() As Date
                Get
                    ' Indexing by the column object rather than by its name or position stays
                    ' correct even if columns are reordered in the table.
                    Return CType(Me(Me.tablepvLorvoVexDailyTrialBalanceMstGetGST.TBDateColumn),Date)
                End Get
                Set
                    ' Writing through the DataRow indexer lets DataRow check the value against the
                    ' column's type and constraints and raise the table's column-change events. On
                    ' an attached row, it also records the change in the row's state for later
                    ' saving.
                    Me(Me.tablepvLorvoVexDailyTrialBalanceMstGetGST.TBDateColumn) = value
                End Set
            End Property

            ''' <summary>
            ''' String columns with no null test behave the same as the typed value columns: reading
            ''' a DBNull cell throws InvalidCastException, because Visual Basic cannot convert
            ''' DBNull to String.
            ''' </summary>
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Property GLCode() As String
                Get
                    Return CType(Me(Me.tablepvLorvoVexDailyTrialBalanceMstGetGST.GLCodeColumn),String)
                End Get
                Set
                    Me(Me.tablepvLorvoVexDailyTrialBalanceMstGetGST.GLCodeColumn) = value
                End Set
            End Property

            ''' <summary>
            ''' qFundCode shares the same unguarded read path, so callers that expect this column to
            ''' be empty must test the row with IsNull on the column before reading the property.
            ''' </summary>
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Property qFundCode() As String
                Get
                    Return CType(Me(Me.tablepvLorvoVexDailyTrialBalanceMstGetGST.qFundCodeColumn),String)
                End Get
                Set
                    Me(Me.tablepvLorvoVexDailyTrialBalanceMstGetGST.qFundCodeColumn) = value
                End Set
            End Property

            ''' <summary>
            ''' Both reads and writes go through the typed table field, so this property works only
            ''' on rows built by that table's constructor path.
            ''' </summary>
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Property qCurrencyCode() As String
                Get
                    Return CType(Me(Me.tablepvLorvoVexDailyTrialBalanceMstGetGST.qCurrencyCodeColumn),String)
                End Get
                Set
                    Me(Me.tablepvLorvoVexDailyTrialBalanceMstGetGST.qCurrencyCodeColumn) = value
                End Set
            End Property

            ''' <summary>
            ''' The value is returned exactly as it is stored; any trimming or shortening happens
            ''' elsewhere, since the getter does only a cast.
            ''' </summary>
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Property ShortGL() As String
                Get
                    Return CType(Me(Me.tablepvLorvoVexDailyTrialBalanceMstGetGST.ShortGLColumn),String)
                End Get
                Set
                    Me(Me.tablepvLorvoVexDailyTrialBalanceMstGetGST.ShortGLColumn) = value
                End Set
            End Property

            ''' <summary>
            ''' Decimal is used for DebitAmt and CreditAmt, so sums of these amounts keep exact
            ''' base-10 digits. For example, 0.1D + 0.2D gives exactly 0.3D, which a Double would
            ''' not.
            ''' </summary>
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Property DebitAmt() As Decimal
                Get
                    ' With Option Strict Off, this CType on an Object compiles to a runtime
                    ' conversion. A boxed Decimal comes back unchanged, and a DBNull cell throws
                    ' InvalidCastException.
                    Return CType(Me(Me.tablepvLorvoVexDailyTrialBalanceMstGetGST.DebitAmtColumn),Decimal)
                End Get
                Set
                    Me(Me.tablepvLorvoVexDailyTrialBalanceMstGetGST.DebitAmtColumn) = value
                End Set
            End Property

            ''' <summary>
            ''' CreditAmt is unguarded like DebitAmt, so only rows where both are filled can be read
            ''' through these properties without an exception.
            ''' </summary>
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Property CreditAmt() As Decimal
                Get
                    Return CType(Me(Me.tablepvLorvoVexDailyTrialBalanceMstGetGST.CreditAmtColumn),Decimal)
                End Get
                Set
                    Me(Me.tablepvLorvoVexDailyTrialBalanceMstGetGST.CreditAmtColumn) = value
                End Set
            End Property

            ''' <summary>
            ''' ServAmt is one of only two columns in this row with null handling, so code reading
            ''' it should call IsServAmtNull first and read the property only when that returns
            ''' False.
            ''' </summary>
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Property ServAmt() As Decimal
                Get
                    ' The cast sits inside Try so that a DBNull cell, which makes CType throw
                    ' InvalidCastException, can be reported in terms of this column and table.
                    Try 
                        Return CType(Me(Me.tablepvLorvoVexDailyTrialBalanceMstGetGST.ServAmtColumn),Decimal)
                    Catch e As System.InvalidCastException
                        ' Wraps the cast failure in StrongTypingException and keeps the original
                        ' as the inner exception. For example, reading ServAmt from a row after
                        ' SetServAmtNull raises this exception with InvalidCastException inside
                        ' it.
                        Throw New System.Data.StrongTypingException("The value for column 'ServAmt' in table 'pvLorvoVexDailyTrialBalanceMstGetGST' is DBNu"& _ 
                                "ll.", e)
                    End Try
                End Get
                Set
                    ' Setting any Decimal, including 0D, clears the null state. Only
                    ' SetServAmtNull puts DBNull back, so zero and null stay distinct.
                    Me(Me.tablepvLorvoVexDailyTrialBalanceMstGetGST.ServAmtColumn) = value
                End Set
            End Property

            ''' <summary>
            ''' GSTAmt follows the same null-aware pattern as ServAmt: test IsGSTAmtNull before
            ''' reading, or expect StrongTypingException on an empty cell.
            ''' </summary>
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Property GSTAmt() As Decimal
                Get
                    ' Only InvalidCastException is caught here; any other exception from the
                    ' indexer passes up to the caller unchanged.
                    Try 
                        Return CType(Me(Me.tablepvLorvoVexDailyTrialBalanceMstGetGST.GSTAmtColumn),Decimal)
                    Catch e As System.InvalidCastException
                        ' The message names the GSTAmt column and this table, so a failure can be
                        ' traced to the field that was empty.
                        Throw New System.Data.StrongTypingException("The value for column 'GSTAmt' in table 'pvLorvoVexDailyTrialBalanceMstGetGST' is DBNu"& _ 
                                "ll.", e)
                    End Try
                End Get
                Set
                    ' Assigning a Decimal here replaces any DBNull left by SetGSTAmtNull.
                    ' Afterwards IsGSTAmtNull returns False even when the value is 0D.
                    Me(Me.tablepvLorvoVexDailyTrialBalanceMstGetGST.GSTAmtColumn) = value
                End Set
            End Property

            ''' <summary>
            ''' Pairs with the ServAmt getter; it is the only way through this class to learn that
            ''' the cell is empty without catching an exception.
            ''' </summary>
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Function IsServAmtNull() As Boolean
                ' DataRow.IsNull returns True for a DBNull cell, so the result is False for a
                ' stored 0D and True only after a null was stored or loaded.
                Return Me.IsNull(Me.tablepvLorvoVexDailyTrialBalanceMstGetGST.ServAmtColumn)
            End Function

            ''' <summary>
            ''' Stores an explicit database null instead of a number, for rows where no ServAmt
            ''' applies.
            ''' </summary>
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Sub SetServAmtNull()
                ' Convert.DBNull is the same DBNull.Value that DataRow uses for empty cells, so
                ' IsServAmtNull returns True right after this call.
                Me(Me.tablepvLorvoVexDailyTrialBalanceMstGetGST.ServAmtColumn) = System.Convert.DBNull
            End Sub

            ''' <summary>
            ''' Test this before reading GSTAmt; it is cheaper and clearer than relying on the
            ''' getter's exception.
            ''' </summary>
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Function IsGSTAmtNull() As Boolean
                ' Checks the same column object that the GSTAmt getter and setter use, so the
                ' three always agree on which cell they mean.
                Return Me.IsNull(Me.tablepvLorvoVexDailyTrialBalanceMstGetGST.GSTAmtColumn)
            End Function

            ''' <summary>
            ''' Marks GSTAmt as having no value, as distinct from a stored zero.
            ''' </summary>
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Sub SetGSTAmtNull()
                ' After this call, the GSTAmt getter throws StrongTypingException until a Decimal
                ' is assigned again.
                Me(Me.tablepvLorvoVexDailyTrialBalanceMstGetGST.GSTAmtColumn) = System.Convert.DBNull
            End Sub
        End Class
        
        '''<summary>
        '''Represents strongly named DataRow class.
        '''</summary>
        Partial Public Class pvLorvoVexPositionMstHstGetEqtImpairmentHoldingRow
            Inherits System.Data.DataRow
            
            ''' <summary>
            ''' Like the first row class, construction is limited to this assembly and fixes the
            ''' typed table field that every property below reads through.
            ''' </summary>
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Friend Sub New(ByVal rb As System.Data.DataRowBuilder)
                ' The base constructor must run first so that Me.Table is available to the cast
                ' that follows.
                MyBase.New(rb)
                ' A row built by any table other than the typed position table would fail here
                ' with InvalidCastException, so rows of this class always belong to that table.
                Me.tablepvLorvoVexPositionMstHstGetEqtImpairmentHolding = CType(Me.Table,pvLorvoVexPositionMstHstGetEqtImpairmentHoldingDataTable)
            End Sub

            ''' <summary>
            ''' None of this class's properties guard against DBNull, so reading any column that
            ''' holds DBNull throws InvalidCastException, and callers need DataRow.IsNull on the
            ''' column to test first.
            ''' </summary>
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Property qMasterFlag() As Integer
                Get
                    ' CType to Integer on a boxed Integer simply unboxes it. With Option Strict
                    ' Off, a boxed value of another numeric type would be converted at run time.
                    Return CType(Me(Me.tablepvLorvoVexPositionMstHstGetEqtImpairmentHolding.qMasterFlagColumn),Integer)
                End Get
                Set
                    Me(Me.tablepvLorvoVexPositionMstHstGetEqtImpairmentHolding.qMasterFlagColumn) = value
                End Set
            End Property

            ''' <summary>
            ''' HistoryDate, PurchaseDate, MarketValueDate and MaturityDate are all read as Date,
            ''' which keeps both date and time. Comparisons between them therefore include the time
            ''' part unless callers take .Date.
            ''' </summary>
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Property HistoryDate() As Date
                Get
                    Return CType(Me(Me.tablepvLorvoVexPositionMstHstGetEqtImpairmentHolding.HistoryDateColumn),Date)
                End Get
                Set
                    Me(Me.tablepvLorvoVexPositionMstHstGetEqtImpairmentHolding.HistoryDateColumn) = value
                End Set
            End Property

            ''' <summary>
            ''' String keys such as qMasterID come back as stored. Two rows can only be matched on
            ''' them by exact string comparison unless callers normalise case or spacing.
            ''' </summary>
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Property qMasterID() As String
                Get
                    Return CType(Me(Me.tablepvLorvoVexPositionMstHstGetEqtImpairmentHolding.qMasterIDColumn),String)
                End Get
                Set
                    Me(Me.tablepvLorvoVexPositionMstHstGetEqtImpairmentHolding.qMasterIDColumn) = value
                End Set
            End Property

            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Property qProductType() As String
                Get
                    Return CType(Me(Me.tablepvLorvoVexPositionMstHstGetEqtImpairmentHolding.qProductTypeColumn),String)
                End Get
                Set
                    Me(Me.tablepvLorvoVexPositionMstHstGetEqtImpairmentHolding.qProductTypeColumn) = value
                End Set
            End Property

            ''' <summary>
            ''' PurchaseDate has the same unguarded Date cast. An empty cell raises
            ''' InvalidCastException at the read, not when the row is loaded.
            ''' </summary>
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Property PurchaseDate() As Date
                Get
                    Return CType(Me(Me.tablepvLorvoVexPositionMstHstGetEqtImpairmentHolding.PurchaseDateColumn),Date)
                End Get
                Set
                    Me(Me.tablepvLorvoVexPositionMstHstGetEqtImpairmentHolding.PurchaseDateColumn) = value
                End Set
            End Property

            ''' <summary>
            ''' Only a cast happens here. No check ties MarketValueDate to HistoryDate or to any
            ''' other date in the row.
            ''' </summary>
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Property MarketValueDate() As Date
                Get
                    Return CType(Me(Me.tablepvLorvoVexPositionMstHstGetEqtImpairmentHolding.MarketValueDateColumn),Date)
                End Get
                Set
                    Me(Me.tablepvLorvoVexPositionMstHstGetEqtImpairmentHolding.MarketValueDateColumn) = value
                End Set
            End Property

            ''' <summary>
            ''' MaturityDate is read like the other dates. A row without a maturity value must be
            ''' detected through DataRow.IsNull on MaturityDateColumn before this property is
            ''' touched.
            ''' </summary>
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Property MaturityDate() As Date
                Get
                    Return CType(Me(Me.tablepvLorvoVexPositionMstHstGetEqtImpairmentHolding.MaturityDateColumn),Date)
                End Get
                Set
                    Me(Me.tablepvLorvoVexPositionMstHstGetEqtImpairmentHolding.MaturityDateColumn) = value
                End Set
            End Property

            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Property qFundCode() As String
                Get
                    Return CType(Me(Me.tablepvLorvoVexPositionMstHstGetEqtImpairmentHolding.qFundCodeColumn),String)
                End Get
                Set
                    Me(Me.tablepvLorvoVexPositionMstHstGetEqtImpairmentHolding.qFundCodeColumn) = value
                End Set
            End Property

            ''' <summary>
            ''' qStockCode and ParcelID are plain string reads, so any link between a parcel and its
            ''' stock exists only in the data and is not checked here.
            ''' </summary>
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Property qStockCode() As String
                Get
                    Return CType(Me(Me.tablepvLorvoVexPositionMstHstGetEqtImpairmentHolding.qStockCodeColumn),String)
                End Get
                Set
                    Me(Me.tablepvLorvoVexPositionMstHstGetEqtImpairmentHolding.qStockCodeColumn) = value
                End Set
            End Property

            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Property ParcelID() As String
                Get
                    Return CType(Me(Me.tablepvLorvoVexPositionMstHstGetEqtImpairmentHolding.ParcelIDColumn),String)
                End Get
                Set
                    Me(Me.tablepvLorvoVexPositionMstHstGetEqtImpairmentHolding.ParcelIDColumn) = value
                End Set
            End Property

            ''' <summary>
            ''' Decimal columns in this class keep exact base-10 values. A Decimal combined with a
            ''' Double column such as ExchgRate or Ratio gives a Double result in Visual Basic, so
            ''' convert explicitly when a Decimal result is needed.
            ''' </summary>
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Property UnitFaceValue() As Decimal
                Get
                    Return CType(Me(Me.tablepvLorvoVexPositionMstHstGetEqtImpairmentHolding.UnitFaceValueColumn),Decimal)
                End Get
                Set
                    Me(Me.tablepvLorvoVexPositionMstHstGetEqtImpairmentHolding.UnitFaceValueColumn) = value
                End Set
            End Property

            ''' <summary>
            ''' CostSC and CostFC are held in separate columns, and this row computes neither from
            ''' the other; each is returned as stored.
            ''' </summary>
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Property CostSC() As Decimal
                Get
                    Return CType(Me(Me.tablepvLorvoVexPositionMstHstGetEqtImpairmentHolding.CostSCColumn),Decimal)
                End Get
                Set
                    Me(Me.tablepvLorvoVexPositionMstHstGetEqtImpairmentHolding.CostSCColumn) = value
                End Set
            End Property

            ''' <summary>
            ''' Writing CostFC does not change CostSC or any other column, because each setter
            ''' touches only its own cell.
            ''' </summary>
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Property CostFC() As Decimal
                Get
                    Return CType(Me(Me.tablepvLorvoVexPositionMstHstGetEqtImpairmentHolding.CostFCColumn),Decimal)
                End Get
                Set
                    Me(Me.tablepvLorvoVexPositionMstHstGetEqtImpairmentHolding.CostFCColumn) = value
                End Set
            End Property

            ''' <summary>
            ''' DevCostFC is returned as stored; the row derives nothing from it.
            ''' </summary>
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Property DevCostFC() As Decimal
                Get
                    Return CType(Me(Me.tablepvLorvoVexPositionMstHstGetEqtImpairmentHolding.DevCostFCColumn),Decimal)
                End Get
                Set
                    Me(Me.tablepvLorvoVexPositionMstHstGetEqtImpairmentHolding.DevCostFCColumn) = value
                End Set
            End Property

            ''' <summary>
            ''' Status is free text at this level. No set of allowed values is enforced by the
            ''' property, so checks must compare the exact stored string.
            ''' </summary>
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Property Status() As String
                Get
                    Return CType(Me(Me.tablepvLorvoVexPositionMstHstGetEqtImpairmentHolding.StatusColumn),String)
                End Get
                Set
                    Me(Me.tablepvLorvoVexPositionMstHstGetEqtImpairmentHolding.StatusColumn) = value
                End Set
            End Property

            ''' <summary>
            ''' BookValue and BookValue1Int are stored separately; neither getter reads the other
            ''' column.
            ''' </summary>
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Property BookValue() As Decimal
                Get
                    Return CType(Me(Me.tablepvLorvoVexPositionMstHstGetEqtImpairmentHolding.BookValueColumn),Decimal)
                End Get
                Set
                    Me(Me.tablepvLorvoVexPositionMstHstGetEqtImpairmentHolding.BookValueColumn) = value
                End Set
            End Property

            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Property BookValue1Int() As Decimal
                Get
                    Return CType(Me(Me.tablepvLorvoVexPositionMstHstGetEqtImpairmentHolding.BookValue1IntColumn),Decimal)
                End Get
                Set
                    Me(Me.tablepvLorvoVexPositionMstHstGetEqtImpairmentHolding.BookValue1IntColumn) = value
                End Set
            End Property

            ''' <summary>
            ''' MarketValueSC, MarketValueFC and RefMarketValueFC are three independent Decimal
            ''' cells, so updating one leaves the other two as they were.
            ''' </summary>
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Property MarketValueSC() As Decimal
                Get
                    Return CType(Me(Me.tablepvLorvoVexPositionMstHstGetEqtImpairmentHolding.MarketValueSCColumn),Decimal)
                End Get
                Set
                    Me(Me.tablepvLorvoVexPositionMstHstGetEqtImpairmentHolding.MarketValueSCColumn) = value
                End Set
            End Property

            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Property MarketValueFC() As Decimal
                Get
                    Return CType(Me(Me.tablepvLorvoVexPositionMstHstGetEqtImpairmentHolding.MarketValueFCColumn),Decimal)
                End Get
                Set
                    Me(Me.tablepvLorvoVexPositionMstHstGetEqtImpairmentHolding.MarketValueFCColumn) = value
                End Set
            End Property

            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Property RefMarketValueFC() As Decimal
                Get
                    Return CType(Me(Me.tablepvLorvoVexPositionMstHstGetEqtImpairmentHolding.RefMarketValueFCColumn),Decimal)
                End Get
                Set
                    Me(Me.tablepvLorvoVexPositionMstHstGetEqtImpairmentHolding.RefMarketValueFCColumn) = value
                End Set
            End Property

            ''' <summary>
            ''' LastMarketValue is a plain Decimal read with no fallback; an empty cell throws
            ''' rather than returning zero.
            ''' </summary>
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Property LastMarketValue() As Decimal
                Get
                    Return CType(Me(Me.tablepvLorvoVexPositionMstHstGetEqtImpairmentHolding.LastMarketValueColumn),Decimal)
                End Get
                Set
                    Me(Me.tablepvLorvoVexPositionMstHstGetEqtImpairmentHolding.LastMarketValueColumn) = value
                End Set
            End Property

            ''' <summary>
            ''' ExchgRate is a Double while the amounts are Decimal. For example, 100.10D * 1.5R
            ''' gives the Double 150.15, computed in binary floating point, so wrap results in CDec
            ''' where exact Decimal values are required.
            ''' </summary>
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Property ExchgRate() As Double
                Get
                    ' The stored Double is returned as is, so no rounding happens on read.
                    Return CType(Me(Me.tablepvLorvoVexPositionMstHstGetEqtImpairmentHolding.ExchgRateColumn),Double)
                End Get
                Set
                    Me(Me.tablepvLorvoVexPositionMstHstGetEqtImpairmentHolding.ExchgRateColumn) = value
                End Set
            End Property

            ''' <summary>
            ''' The gain amounts are Decimal, while DRGainsStock and CRGainsStock are strings. The
            ''' string columns hold text values, not numbers, and are read and written only as
            ''' strings.
            ''' </summary>
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Property UnrealisedGainsStock() As Decimal
                Get
                    Return CType(Me(Me.tablepvLorvoVexPositionMstHstGetEqtImpairmentHolding.UnrealisedGainsStockColumn),Decimal)
                End Get
                Set
                    Me(Me.tablepvLorvoVexPositionMstHstGetEqtImpairmentHolding.UnrealisedGainsStockColumn) = value
                End Set
            End Property

            ''' <summary>
            ''' DRGainsStock is read with a String cast, so a DBNull cell throws
            ''' InvalidCastException rather than returning Nothing.
            ''' </summary>
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Property DRGainsStock() As String
                Get
                    Return CType(Me(Me.tablepvLorvoVexPositionMstHstGetEqtImpairmentHolding.DRGainsStockColumn),String)
                End Get
                Set
                    Me(Me.tablepvLorvoVexPositionMstHstGetEqtImpairmentHolding.DRGainsStockColumn) = value
                End Set
            End Property

            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Property CRGainsStock() As String
                Get
                    Return CType(Me(Me.tablepvLorvoVexPositionMstHstGetEqtImpairmentHolding.CRGainsStockColumn),String)
                End Get
                Set
                    Me(Me.tablepvLorvoVexPositionMstHstGetEqtImpairmentHolding.CRGainsStockColumn) = value
                End Set
            End Property

            ''' <summary>
            ''' UnrealisedGainsExchg is kept in its own column apart from UnrealisedGainsStock; this
            ''' class never adds the two together.
            ''' </summary>
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Property UnrealisedGainsExchg() As Decimal
                Get
                    Return CType(Me(Me.tablepvLorvoVexPositionMstHstGetEqtImpairmentHolding.UnrealisedGainsExchgColumn),Decimal)
                End Get
                Set
                    Me(Me.tablepvLorvoVexPositionMstHstGetEqtImpairmentHolding.UnrealisedGainsExchgColumn) = value
                End Set
            End Property

            ''' <summary>
            ''' DRGainsExchg and CRGainsExchg behave like the stock pair above: plain string cells
            ''' with no null guard.
            ''' </summary>
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Property DRGainsExchg() As String
                Get
                    Return CType(Me(Me.tablepvLorvoVexPositionMstHstGetEqtImpairmentHolding.DRGainsExchgColumn),String)
                End Get
                Set
                    Me(Me.tablepvLorvoVexPositionMstHstGetEqtImpairmentHolding.DRGainsExchgColumn) = value
                End Set
            End Property

            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Property CRGainsExchg() As String
                Get
                    Return CType(Me(Me.tablepvLorvoVexPositionMstHstGetEqtImpairmentHolding.CRGainsExchgColumn),String)
                End Get
                Set
                    Me(Me.tablepvLorvoVexPositionMstHstGetEqtImpairmentHolding.CRGainsExchgColumn) = value
                End Set
            End Property

            ''' <summary>
            ''' TIncome and the other T-prefixed totals below are stored values. This row sums
            ''' nothing, so they change only when assigned.
            ''' </summary>
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Property TIncome() As Decimal
                Get
                    Return CType(Me(Me.tablepvLorvoVexPositionMstHstGetEqtImpairmentHolding.TIncomeColumn),Decimal)
                End Get
                Set
                    Me(Me.tablepvLorvoVexPositionMstHstGetEqtImpairmentHolding.TIncomeColumn) = value
                End Set
            End Property

            ''' <summary>
            ''' TRealisedGain and TRealisedGainFX are separate cells, and neither setter changes the
            ''' other.
            ''' </summary>
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Property TRealisedGain() As Decimal
                Get
                    Return CType(Me(Me.tablepvLorvoVexPositionMstHstGetEqtImpairmentHolding.TRealisedGainColumn),Decimal)
                End Get
                Set
                    Me(Me.tablepvLorvoVexPositionMstHstGetEqtImpairmentHolding.TRealisedGainColumn) = value
                End Set
            End Property

            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Property TRealisedGainFX() As Decimal
                Get
                    Return CType(Me(Me.tablepvLorvoVexPositionMstHstGetEqtImpairmentHolding.TRealisedGainFXColumn),Decimal)
                End Get
                Set
                    Me(Me.tablepvLorvoVexPositionMstHstGetEqtImpairmentHolding.TRealisedGainFXColumn) = value
                End Set
            End Property

            ''' <summary>
            ''' TUnrealisedGainsStock and TUnrealisedGainsExchg sit alongside the non-prefixed gain
            ''' columns, and no code here keeps the two sets consistent.
            ''' </summary>
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Property TUnrealisedGainsStock() As Decimal
                Get
                    Return CType(Me(Me.tablepvLorvoVexPositionMstHstGetEqtImpairmentHolding.TUnrealisedGainsStockColumn),Decimal)
                End Get
                Set
                    Me(Me.tablepvLorvoVexPositionMstHstGetEqtImpairmentHolding.TUnrealisedGainsStockColumn) = value
                End Set
            End Property

            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Property TUnrealisedGainsExchg() As Decimal
                Get
                    Return CType(Me(Me.tablepvLorvoVexPositionMstHstGetEqtImpairmentHolding.TUnrealisedGainsExchgColumn),Decimal)
                End Get
                Set
                    Me(Me.tablepvLorvoVexPositionMstHstGetEqtImpairmentHolding.TUnrealisedGainsExchgColumn) = value
                End Set
            End Property

            ''' <summary>
            ''' ValGains is an independent Decimal cell with the same unguarded read as the other
            ''' amounts.
            ''' </summary>
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Property ValGains() As Decimal
                Get
                    Return CType(Me(Me.tablepvLorvoVexPositionMstHstGetEqtImpairmentHolding.ValGainsColumn),Decimal)
                End Get
                Set
                    Me(Me.tablepvLorvoVexPositionMstHstGetEqtImpairmentHolding.ValGainsColumn) = value
                End Set
            End Property

            ''' <summary>
            ''' CheckValReturn, Ratio, PriceCurr, PurchaseYTM and ValueYTM are Doubles. Equality
            ''' tests on them should allow a tolerance, because values such as 0.1 + 0.2 do not
            ''' equal 0.3 exactly in Double.
            ''' </summary>
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Property CheckValReturn() As Double
                Get
                    Return CType(Me(Me.tablepvLorvoVexPositionMstHstGetEqtImpairmentHolding.CheckValReturnColumn),Double)
                End Get
                Set
                    Me(Me.tablepvLorvoVexPositionMstHstGetEqtImpairmentHolding.CheckValReturnColumn) = value
                End Set
            End Property

            ''' <summary>
            ''' Ratio is returned as stored. The row does not compute it from other columns, so it
            ''' stays unchanged when the amounts it might relate to are edited.
            ''' </summary>
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Property Ratio() As Double
                Get
                    Return CType(Me(Me.tablepvLorvoVexPositionMstHstGetEqtImpairmentHolding.RatioColumn),Double)
                End Get
                Set
                    Me(Me.tablepvLorvoVexPositionMstHstGetEqtImpairmentHolding.RatioColumn) = value
                End Set
            End Property

            ''' <summary>
            ''' PriceCurr is a Double read with no null guard, like the other floating-point columns
            ''' in this class.
            ''' </summary>
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Property PriceCurr() As Double
                Get
                    Return CType(Me(Me.tablepvLorvoVexPositionMstHstGetEqtImpairmentHolding.PriceCurrColumn),Double)
                End Get
                Set
                    Me(Me.tablepvLorvoVexPositionMstHstGetEqtImpairmentHolding.PriceCurrColumn) = value
                End Set
            End Property

            ''' <summary>
            ''' PurchaseYTM and ValueYTM are two independent Double cells; setting one leaves the
            ''' other unchanged.
            ''' </summary>
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Property PurchaseYTM() As Double
                Get
                    Return CType(Me(Me.tablepvLorvoVexPositionMstHstGetEqtImpairmentHolding.PurchaseYTMColumn),Double)
                End Get
                Set
                    Me(Me.tablepvLorvoVexPositionMstHstGetEqtImpairmentHolding.PurchaseYTMColumn) = value
                End Set
            End Property

            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Property ValueYTM() As Double
                Get
                    ' Like every getter in this class, this one has no Try block, so a DBNull cell
                    ' surfaces as InvalidCastException instead of StrongTypingException.
                    Return CType(Me(Me.tablepvLorvoVexPositionMstHstGetEqtImpairmentHolding.ValueYTMColumn),Double)
                End Get
                Set
                    ' This is the last column setter. Like the others, it relies on DataRow to
                    ' reject a value that cannot be stored in the column's data type.
                    Me(Me.tablepvLorvoVexPositionMstHstGetEqtImpairmentHolding.ValueYTMColumn) = value
                End Set
            End Property
        End Class
        
    End Class
    
End Namespace
