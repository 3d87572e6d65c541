' Exposes three typed DataRow classes nested in the DsProGenBo DataSet, each turning the columns
' of its own table into strongly typed properties. Every getter indexes the underlying DataRow
' with a column object taken from the row's typed table reference and converts the boxed Object
' with CType. Every setter writes back through the same indexer, so the DataRow's change tracking
' and column events apply as they would for any untyped write. The typed table reference must be
' assigned in the row's constructor before any property is touched. Only ServAmt and GSTAmt turn a
' failed cast into a StrongTypingException and have IsNull/SetNull helpers, so those two are the
' columns callers can safely test for DBNull before reading.
Option Strict Off
Option Explicit On

Imports System
Imports System.Data
Imports System.Diagnostics
Imports System.Xml.Serialization

Namespace RenvaNor
    
    Partial Public Class DsProGenBo
        Inherits Global.System.Data.DataSet
        
        ''' <summary>
        ''' Wraps one row of pvLorvoVexDailyTrialBalanceMstGetGSTDataTable. Seven properties (TBDate
        ''' through CreditAmt) read their columns with no null handling, while ServAmt and GSTAmt
        ''' are nullable amounts whose DBNull state is queried with IsServAmtNull/IsGSTAmtNull and
        ''' set with SetServAmtNull/SetGSTAmtNull.
        ''' </summary>
        Public Class pvLorvoVexDailyTrialBalanceMstGetGSTRow
            Inherits Global.System.Data.DataRow
            
            ''' <summary>
            ''' Typed view of the owning table, filled once in the constructor. Every property takes
            ''' its column object from here (for example TBDateColumn), so each lookup is by
            ''' DataColumn object and not by a string name searched at run time.
            ''' </summary>
            Private tablepvLorvoVexDailyTrialBalanceMstGetGST As pvLorvoVexDailyTrialBalanceMstGetGSTDataTable
            
            ''' <summary>
            ''' Friend, so only code in this assembly can create these rows. The DataRowBuilder is
            ''' handed over by a DataTable when it makes a new row, and this ties the row to that
            ''' table.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
            <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
                ' The base constructor must run first because it attaches the row to the builder's
                ' table. Me.Table, which the next statement casts, means nothing until it returns.
                MyBase.New(rb)
                ' The cast succeeds only when the builder belongs to a
                ' pvLorvoVexDailyTrialBalanceMstGetGSTDataTable. A row built for any other table type
                ' throws InvalidCastException here, before any property is touched.
                Me.tablepvLorvoVexDailyTrialBalanceMstGetGST = CType(Me.Table,pvLorvoVexDailyTrialBalanceMstGetGSTDataTable)
            End Sub
            
            ''' <summary>
            ''' TBDate has no Try around its cast, unlike ServAmt, so a DBNull here is not reported
            ''' as a StrongTypingException. The conversion's own exception reaches the caller
            ''' instead.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
            <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Property TBDate() As Date
                Get
                    ' With Option Strict Off, CType from Object goes through the Visual Basic
                    ' runtime conversion helpers. A stored value of another convertible type is
                    ' converted rather than rejected, but DBNull cannot be converted to Date and
                    ' fails here.
                    Return CType(Me(Me.tablepvLorvoVexDailyTrialBalanceMstGetGST.TBDateColumn),Date)
                End Get
                Set
                    ' Writing through the DataRow indexer raises the table's ColumnChanging and
                    ' ColumnChanged events. A row that is attached and Unchanged moves to
                    ' Modified, while an Added row stays Added.
                    Me(Me.tablepvLorvoVexDailyTrialBalanceMstGetGST.TBDateColumn) = value
                End Set
            End Property
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
            <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Property GLCode() As String
                Get
                    ' CType to String of DBNull raises InvalidCastException, so a row with no
                    ' GLCode cannot be read through this property. A non-string stored value would
                    ' be formatted as text.
                    Return CType(Me(Me.tablepvLorvoVexDailyTrialBalanceMstGetGST.GLCodeColumn),String)
                End Get
                Set
                    ' The property does no null handling of its own. Whatever the DataRow indexer
                    ' does with Nothing applies unchanged.
                    Me(Me.tablepvLorvoVexDailyTrialBalanceMstGetGST.GLCodeColumn) = value
                End Set
            End Property
            
            ''' <summary>
            ''' qFundCode also exists on pvLorvoVexPositionMstHstGetEqtImpairmentHoldingRow, but
            ''' each class reads its own table's column object. Indexing a row with a column that
            ''' belongs to another table throws ArgumentException, so the two properties cannot be
            ''' swapped between row types.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
            <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Property qFundCode() As String
                Get
                    Return CType(Me(Me.tablepvLorvoVexDailyTrialBalanceMstGetGST.qFundCodeColumn),String)
                End Get
                Set
                    Me(Me.tablepvLorvoVexDailyTrialBalanceMstGetGST.qFundCodeColumn) = value
                End Set
            End Property
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
            <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Property qCurrencyCode() As String
                Get
                    ' Returned exactly as stored, with no trimming or case change. Comparisons
                    ' against other code values depend on what was written into the column.
                    Return CType(Me(Me.tablepvLorvoVexDailyTrialBalanceMstGetGST.qCurrencyCodeColumn),String)
                End Get
                Set
                    Me(Me.tablepvLorvoVexDailyTrialBalanceMstGetGST.qCurrencyCodeColumn) = value
                End Set
            End Property
            
            ''' <summary>
            ''' ShortGL is its own stored column, not derived from GLCode. Setting GLCode leaves
            ''' ShortGL unchanged, and setting ShortGL leaves GLCode unchanged.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
            <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Property ShortGL() As String
                Get
                    Return CType(Me(Me.tablepvLorvoVexDailyTrialBalanceMstGetGST.ShortGLColumn),String)
                End Get
                Set
                    Me(Me.tablepvLorvoVexDailyTrialBalanceMstGetGST.ShortGLColumn) = value
                End Set
            End Property
            
            ''' <summary>
            ''' Decimal keeps amounts in exact base-10 form: 0.1D + 0.2D is exactly 0.3D, which
            ''' Double arithmetic would not give. There is no null guard, so a DBNull debit throws
            ''' rather than reading as 0.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
            <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Property DebitAmt() As Decimal
                Get
                    Return CType(Me(Me.tablepvLorvoVexDailyTrialBalanceMstGetGST.DebitAmtColumn),Decimal)
                End Get
                Set
                    Me(Me.tablepvLorvoVexDailyTrialBalanceMstGetGST.DebitAmtColumn) = value
                End Set
            End Property
            
            ''' <summary>
            ''' Read and written independently of DebitAmt. No code here checks how the two amounts
            ''' relate within a row.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
            <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Property CreditAmt() As Decimal
                Get
                    Return CType(Me(Me.tablepvLorvoVexDailyTrialBalanceMstGetGST.CreditAmtColumn),Decimal)
                End Get
                Set
                    Me(Me.tablepvLorvoVexDailyTrialBalanceMstGetGST.CreditAmtColumn) = value
                End Set
            End Property
            
            ''' <summary>
            ''' This amount is nullable. The getter turns a failed cast into a StrongTypingException
            ''' that names the column and table, so callers either test IsServAmtNull first or
            ''' handle that exception.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
            <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Property ServAmt() As Decimal
                Get
                    ' Only InvalidCastException is caught. Any other exception from the indexer
                    ' passes through unchanged, for example DeletedRowInaccessibleException when
                    ' the row has been deleted.
                    Try 
                        Return CType(Me(Me.tablepvLorvoVexDailyTrialBalanceMstGetGST.ServAmtColumn),Decimal)
                    Catch e As Global.System.InvalidCastException
                        ' The caught exception is passed as InnerException, so the underlying
                        ' conversion failure stays visible to whoever handles the
                        ' StrongTypingException.
                        Throw New Global.System.Data.StrongTypingException("The value for column 'ServAmt' in table 'pvLorvoVexDailyTrialBalanceMstGetGST' i"& _ 
                                "s DBNull.", e)
                    End Try
                End Get
                Set
                    ' The setter takes a plain Decimal, so it cannot store DBNull. Clearing the
                    ' amount needs SetServAmtNull.
                    Me(Me.tablepvLorvoVexDailyTrialBalanceMstGetGST.ServAmtColumn) = value
                End Set
            End Property
            
            ''' <summary>
            ''' GSTAmt follows the same nullable pattern as ServAmt but on its own column. The two
            ''' are independent: ServAmt can hold 100.00 while GSTAmt is DBNull, and the other way
            ''' round.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
            <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Property GSTAmt() As Decimal
                Get
                    Try 
                        ' Reading GSTAmt after SetGSTAmtNull ends in the Catch below, because
                        ' DBNull cannot be converted to Decimal.
                        Return CType(Me(Me.tablepvLorvoVexDailyTrialBalanceMstGetGST.GSTAmtColumn),Decimal)
                    Catch e As Global.System.InvalidCastException
                        Throw New Global.System.Data.StrongTypingException("The value for column 'GSTAmt' in table 'pvLorvoVexDailyTrialBalanceMstGetGST' i"& _ 
                                "s DBNull.", e)
                    End Try
                End Get
                Set
                    ' Any assignment replaces DBNull, including 0. After it, IsGSTAmtNull returns
                    ' False.
                    Me(Me.tablepvLorvoVexDailyTrialBalanceMstGetGST.GSTAmtColumn) = value
                End Set
            End Property
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
            <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Function IsServAmtNull() As Boolean
                ' DataRow.IsNull checks the column's current value for DBNull without converting
                ' it to Decimal, so it avoids the StrongTypingException that reading ServAmt would
                ' raise on a null.
                Return Me.IsNull(Me.tablepvLorvoVexDailyTrialBalanceMstGetGST.ServAmtColumn)
            End Function
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
            <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Sub SetServAmtNull()
                ' Convert.DBNull is the same object as DBNull.Value. The write goes through the
                ' indexer, so events and RowState change just as for an ordinary value. If the
                ' column's AllowDBNull is False, the indexer refuses it with
                ' NoNullAllowedException.
                Me(Me.tablepvLorvoVexDailyTrialBalanceMstGetGST.ServAmtColumn) = Global.System.Convert.DBNull
            End Sub
            
            ''' <summary>
            ''' Pair this with GSTAmt to read a missing tax amount without an exception, for example
            ''' Dim g As Decimal = If(r.IsGSTAmtNull(), 0D, r.GSTAmt), which gives 0 for a null row
            ''' and the stored value otherwise.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
            <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Function IsGSTAmtNull() As Boolean
                Return Me.IsNull(Me.tablepvLorvoVexDailyTrialBalanceMstGetGST.GSTAmtColumn)
            End Function
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
            <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Sub SetGSTAmtNull()
                ' Marks the amount as absent, which is different from zero. After this call
                ' IsGSTAmtNull returns True, whereas setting GSTAmt = 0 leaves it False.
                Me(Me.tablepvLorvoVexDailyTrialBalanceMstGetGST.GSTAmtColumn) = Global.System.Convert.DBNull
            End Sub
        End Class
        
        '''<summary>
        '''Represents strongly named DataRow class.
        '''</summary>
        Partial Public Class pvLorvoVexPositionMstExtHstRow
            Inherits Global.System.Data.DataRow
            
            ''' <summary>
            ''' No property of pvLorvoVexPositionMstExtHstRow has a Try around its cast or an
            ''' IsNull/SetNull pair. Every column here is read as if it can never be DBNull, and
            ''' reading one that is null throws the conversion's exception. AmortAccreation returns
            ''' its column as Decimal.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Property AmortAccreation() As Decimal
                Get
                    ' The column object comes from the typed table reference, so the lookup needs
                    ' no name search. The column must belong to this row's table, or the indexer
                    ' throws ArgumentException.
                    Return CType(Me(Me.tablepvLorvoVexPositionMstExtHst.AmortAccreationColumn),Decimal)
                End Get
                Set
                    Me(Me.tablepvLorvoVexPositionMstExtHst.AmortAccreationColumn) = value
                End Set
            End Property
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Property DRAmortAccre() As String
                Get
                    ' DRAmortAccre is a String column kept apart from the Decimal AmortAccreation.
                    ' No code here links them, so setting the amount does not fill in this text.
                    Return CType(Me(Me.tablepvLorvoVexPositionMstExtHst.DRAmortAccreColumn),String)
                End Get
                Set
                    Me(Me.tablepvLorvoVexPositionMstExtHst.DRAmortAccreColumn) = value
                End Set
            End Property
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Property CRAmortAccre() As String
                Get
                    ' Written independently of DRAmortAccre. Nothing here stops both being set, or
                    ' both being left empty, on the same row.
                    Return CType(Me(Me.tablepvLorvoVexPositionMstExtHst.CRAmortAccreColumn),String)
                End Get
                Set
                    Me(Me.tablepvLorvoVexPositionMstExtHst.CRAmortAccreColumn) = value
                End Set
            End Property
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Property Diminution() As Decimal
                Get
                    ' Diminution is a Decimal amount that sits with the DRDiminution and
                    ' CRDiminution text columns below, in the same shape as the AmortAccreation
                    ' group. None of the three updates the others.
                    Return CType(Me(Me.tablepvLorvoVexPositionMstExtHst.DiminutionColumn),Decimal)
                End Get
                Set
                    Me(Me.tablepvLorvoVexPositionMstExtHst.DiminutionColumn) = value
                End Set
            End Property
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Property DRDiminution() As String
                Get
                    Return CType(Me(Me.tablepvLorvoVexPositionMstExtHst.DRDiminutionColumn),String)
                End Get
                Set
                    Me(Me.tablepvLorvoVexPositionMstExtHst.DRDiminutionColumn) = value
                End Set
            End Property
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Property CRDiminution() As String
                Get
                    Return CType(Me(Me.tablepvLorvoVexPositionMstExtHst.CRDiminutionColumn),String)
                End Get
                Set
                    Me(Me.tablepvLorvoVexPositionMstExtHst.CRDiminutionColumn) = value
                End Set
            End Property
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Property qBankAccNo() As String
                Get
                    ' Kept as text, so leading zeros survive: "00123" reads back as "00123",
                    ' whereas a numeric type would give 123.
                    Return CType(Me(Me.tablepvLorvoVexPositionMstExtHst.qBankAccNoColumn),String)
                End Get
                Set
                    Me(Me.tablepvLorvoVexPositionMstExtHst.qBankAccNoColumn) = value
                End Set
            End Property
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Property qIntSector() As Short
                Get
                    ' CType to Short goes through the runtime helpers and is overflow-checked. If
                    ' the column ever held a wider integer, a stored 7 would read as 7 but 40000
                    ' would raise OverflowException.
                    Return CType(Me(Me.tablepvLorvoVexPositionMstExtHst.qIntSectorColumn),Short)
                End Get
                Set
                    Me(Me.tablepvLorvoVexPositionMstExtHst.qIntSectorColumn) = value
                End Set
            End Property
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Property qRank() As Double
                Get
                    ' qRank is a Double, so fractional ranks such as 2.5 round-trip. Equality
                    ' tests on it are exact binary comparisons.
                    Return CType(Me(Me.tablepvLorvoVexPositionMstExtHst.qRankColumn),Double)
                End Get
                Set
                    Me(Me.tablepvLorvoVexPositionMstExtHst.qRankColumn) = value
                End Set
            End Property
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Property Board() As String
                Get
                    Return CType(Me(Me.tablepvLorvoVexPositionMstExtHst.BoardColumn),String)
                End Get
                Set
                    Me(Me.tablepvLorvoVexPositionMstExtHst.BoardColumn) = value
                End Set
            End Property
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Property CloseCycle() As Integer
                Get
                    ' CloseCycle is read as Integer with no range check here. Any Integer the
                    ' column holds comes back unchanged.
                    Return CType(Me(Me.tablepvLorvoVexPositionMstExtHst.CloseCycleColumn),Integer)
                End Get
                Set
                    Me(Me.tablepvLorvoVexPositionMstExtHst.CloseCycleColumn) = value
                End Set
            End Property
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Property LCD() As Date
                Get
                    ' LCD is a System.DateTime, returned exactly as the column stores it. No
                    ' time-zone or time-of-day adjustment happens in this property.
                    Return CType(Me(Me.tablepvLorvoVexPositionMstExtHst.LCDColumn),Date)
                End Get
                Set
                    Me(Me.tablepvLorvoVexPositionMstExtHst.LCDColumn) = value
                End Set
            End Property
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Property NCD() As Date
                Get
                    ' NCD is stored separately from LCD. Nothing here relates the two dates, so
                    ' either can be set without the other changing.
                    Return CType(Me(Me.tablepvLorvoVexPositionMstExtHst.NCDColumn),Date)
                End Get
                Set
                    Me(Me.tablepvLorvoVexPositionMstExtHst.NCDColumn) = value
                End Set
            End Property
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Property BndCalc_c() As Double
                Get
                    ' BndCalc_c is a Double column, so mixing it with the Decimal amounts of this
                    ' row needs care. The next example shows why.
                    Return CType(Me(Me.tablepvLorvoVexPositionMstExtHst.BndCalc_cColumn),Double)
                End Get
                Set
                    Me(Me.tablepvLorvoVexPositionMstExtHst.BndCalc_cColumn) = value
                End Set
            End Property
            
            ''' <summary>
            ''' ExFaceValue, ExPreAcq, ExPreAcqSC, PreAcqSC and TestValue are all plain Decimal
            ''' columns with no null guard. Mixing them with this row's Double columns widens to
            ''' Double: r.ExFaceValue * r.fRefPrice gives a Double, so an exact Decimal result needs
            ''' CDec on the Double operand first.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Property ExFaceValue() As Decimal
                Get
                    Return CType(Me(Me.tablepvLorvoVexPositionMstExtHst.ExFaceValueColumn),Decimal)
                End Get
                Set
                    Me(Me.tablepvLorvoVexPositionMstExtHst.ExFaceValueColumn) = value
                End Set
            End Property
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Property ExPreAcq() As Decimal
                Get
                    Return CType(Me(Me.tablepvLorvoVexPositionMstExtHst.ExPreAcqColumn),Decimal)
                End Get
                Set
                    Me(Me.tablepvLorvoVexPositionMstExtHst.ExPreAcqColumn) = value
                End Set
            End Property
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Property ExPreAcqSC() As Decimal
                Get
                    ' ExPreAcqSC and PreAcqSC are separate columns. Setting one does not change
                    ' the other.
                    Return CType(Me(Me.tablepvLorvoVexPositionMstExtHst.ExPreAcqSCColumn),Decimal)
                End Get
                Set
                    Me(Me.tablepvLorvoVexPositionMstExtHst.ExPreAcqSCColumn) = value
                End Set
            End Property
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Property PreAcqSC() As Decimal
                Get
                    Return CType(Me(Me.tablepvLorvoVexPositionMstExtHst.PreAcqSCColumn),Decimal)
                End Get
                Set
                    Me(Me.tablepvLorvoVexPositionMstExtHst.PreAcqSCColumn) = value
                End Set
            End Property
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Property TestValue() As Decimal
                Get
                    ' TestValue is read like any other amount here. A DBNull in it throws on read
                    ' rather than giving 0.
                    Return CType(Me(Me.tablepvLorvoVexPositionMstExtHst.TestValueColumn),Decimal)
                End Get
                Set
                    Me(Me.tablepvLorvoVexPositionMstExtHst.TestValueColumn) = value
                End Set
            End Property
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Property vaHedgeTagKey() As String
                Get
                    ' vaHedgeTagKey is a String key returned as stored. This row does not look
                    ' anything up with it.
                    Return CType(Me(Me.tablepvLorvoVexPositionMstExtHst.vaHedgeTagKeyColumn),String)
                End Get
                Set
                    Me(Me.tablepvLorvoVexPositionMstExtHst.vaHedgeTagKeyColumn) = value
                End Set
            End Property
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Property iMultiEvtFlag() As Integer
                Get
                    ' Typed as Integer, not Boolean, so any Integer can be stored. Nothing here
                    ' limits iMultiEvtFlag to 0 and 1.
                    Return CType(Me(Me.tablepvLorvoVexPositionMstExtHst.iMultiEvtFlagColumn),Integer)
                End Get
                Set
                    Me(Me.tablepvLorvoVexPositionMstExtHst.iMultiEvtFlagColumn) = value
                End Set
            End Property
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Property fPriceMultiple() As Double
                Get
                    ' fPriceMultiple is a Double. As with BndCalc_c, combining it with a Decimal
                    ' amount in arithmetic produces a Double unless the caller converts.
                    Return CType(Me(Me.tablepvLorvoVexPositionMstExtHst.fPriceMultipleColumn),Double)
                End Get
                Set
                    Me(Me.tablepvLorvoVexPositionMstExtHst.fPriceMultipleColumn) = value
                End Set
            End Property
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Property fRefPrice() As Double
                Get
                    ' fRefPrice round-trips as Double. Assigning a Decimal to it widens implicitly
                    ' under Option Strict Off and can lose digits beyond Double precision.
                    Return CType(Me(Me.tablepvLorvoVexPositionMstExtHst.fRefPriceColumn),Double)
                End Get
                Set
                    Me(Me.tablepvLorvoVexPositionMstExtHst.fRefPriceColumn) = value
                End Set
            End Property
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Property iDelta() As Short
                Get
                    ' iDelta is a Short, like qIntSector, so the same checked-conversion rule
                    ' applies to values outside the Short range.
                    Return CType(Me(Me.tablepvLorvoVexPositionMstExtHst.iDeltaColumn),Short)
                End Get
                Set
                    Me(Me.tablepvLorvoVexPositionMstExtHst.iDeltaColumn) = value
                End Set
            End Property
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Property ValFlag() As Integer
                Get
                    ' ValFlag is an Integer with no range check here. Any Integer is accepted on
                    ' set and returned on get.
                    Return CType(Me(Me.tablepvLorvoVexPositionMstExtHst.ValFlagColumn),Integer)
                End Get
                Set
                    Me(Me.tablepvLorvoVexPositionMstExtHst.ValFlagColumn) = value
                End Set
            End Property
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Property Duration() As Double
                Get
                    ' Duration is a Double read with no null guard. A DBNull throws rather than
                    ' reading as 0.0.
                    Return CType(Me(Me.tablepvLorvoVexPositionMstExtHst.DurationColumn),Double)
                End Get
                Set
                    Me(Me.tablepvLorvoVexPositionMstExtHst.DurationColumn) = value
                End Set
            End Property
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Property MaturityProfit() As Decimal
                Get
                    ' MaturityProfit is a Decimal amount. It is not computed from other columns
                    ' here, so it holds only what was last assigned or loaded.
                    Return CType(Me(Me.tablepvLorvoVexPositionMstExtHst.MaturityProfitColumn),Decimal)
                End Get
                Set
                    Me(Me.tablepvLorvoVexPositionMstExtHst.MaturityProfitColumn) = value
                End Set
            End Property
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Property KeyInDate() As Date
                Get
                    ' KeyInDate is a DateTime stored as given. The property does not stamp it
                    ' automatically when the row changes.
                    Return CType(Me(Me.tablepvLorvoVexPositionMstExtHst.KeyInDateColumn),Date)
                End Get
                Set
                    Me(Me.tablepvLorvoVexPositionMstExtHst.KeyInDateColumn) = value
                End Set
            End Property
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Property KeyInBy() As String
                Get
                    ' KeyInBy is plain text, written and read without validation in this property.
                    Return CType(Me(Me.tablepvLorvoVexPositionMstExtHst.KeyInByColumn),String)
                End Get
                Set
                    Me(Me.tablepvLorvoVexPositionMstExtHst.KeyInByColumn) = value
                End Set
            End Property
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Property qLoanAccCode() As String
                Get
                    ' qLoanAccCode is kept as String, so leading zeros and any formatting are
                    ' preserved exactly.
                    Return CType(Me(Me.tablepvLorvoVexPositionMstExtHst.qLoanAccCodeColumn),String)
                End Get
                Set
                    Me(Me.tablepvLorvoVexPositionMstExtHst.qLoanAccCodeColumn) = value
                End Set
            End Property
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Property IntEarned() As Decimal
                Get
                    ' IntEarned, IntPaid, IntCapitalise, PenaltyIntPaid and ExpensePaid are
                    ' independent Decimal columns. No code here sums them or checks one against
                    ' another.
                    Return CType(Me(Me.tablepvLorvoVexPositionMstExtHst.IntEarnedColumn),Decimal)
                End Get
                Set
                    Me(Me.tablepvLorvoVexPositionMstExtHst.IntEarnedColumn) = value
                End Set
            End Property
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Property IntPaid() As Decimal
                Get
                    Return CType(Me(Me.tablepvLorvoVexPositionMstExtHst.IntPaidColumn),Decimal)
                End Get
                Set
                    Me(Me.tablepvLorvoVexPositionMstExtHst.IntPaidColumn) = value
                End Set
            End Property
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Property IntCapitalise() As Decimal
                Get
                    Return CType(Me(Me.tablepvLorvoVexPositionMstExtHst.IntCapitaliseColumn),Decimal)
                End Get
                Set
                    Me(Me.tablepvLorvoVexPositionMstExtHst.IntCapitaliseColumn) = value
                End Set
            End Property
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Property PenaltyIntPaid() As Decimal
                Get
                    Return CType(Me(Me.tablepvLorvoVexPositionMstExtHst.PenaltyIntPaidColumn),Decimal)
                End Get
                Set
                    Me(Me.tablepvLorvoVexPositionMstExtHst.PenaltyIntPaidColumn) = value
                End Set
            End Property
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Property ExpensePaid() As Decimal
                Get
                    ' ExpensePaid, like every other property in this row, throws on DBNull instead
                    ' of returning zero.
                    Return CType(Me(Me.tablepvLorvoVexPositionMstExtHst.ExpensePaidColumn),Decimal)
                End Get
                Set
                    Me(Me.tablepvLorvoVexPositionMstExtHst.ExpensePaidColumn) = value
                End Set
            End Property
            
        End Class
        
        '''<summary>
        '''Represents strongly named DataRow class.
        '''</summary>
        Partial Public Class pvLorvoVexPositionMstHstGetEqtImpairmentHoldingRow
            Inherits Global.System.Data.DataRow
            
            ''' <summary>
            ''' Wraps one row of pvLorvoVexPositionMstHstGetEqtImpairmentHoldingDataTable and
            ''' follows the same construction rule as the trial-balance row. It is Friend, built
            ''' from a DataRowBuilder, and stores the typed table so the eight properties below can
            ''' reach their column objects.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
                MyBase.New(rb)
                ' This throws InvalidCastException unless the builder belongs to a
                ' pvLorvoVexPositionMstHstGetEqtImpairmentHoldingDataTable, so the mismatch shows at
                ' creation and not on first property access.
                Me.tablepvLorvoVexPositionMstHstGetEqtImpairmentHolding = CType(Me.Table,pvLorvoVexPositionMstHstGetEqtImpairmentHoldingDataTable)
            End Sub
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Property qMasterFlag() As Integer
                Get
                    ' qMasterFlag is an Integer, not a Boolean. No code here restricts which
                    ' values it may hold.
                    Return CType(Me(Me.tablepvLorvoVexPositionMstHstGetEqtImpairmentHolding.qMasterFlagColumn),Integer)
                End Get
                Set
                    Me(Me.tablepvLorvoVexPositionMstHstGetEqtImpairmentHolding.qMasterFlagColumn) = value
                End Set
            End Property
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Property HistoryDate() As Date
                Get
                    ' HistoryDate is read with no null guard. A row whose HistoryDate is DBNull
                    ' throws on read.
                    Return CType(Me(Me.tablepvLorvoVexPositionMstHstGetEqtImpairmentHolding.HistoryDateColumn),Date)
                End Get
                Set
                    Me(Me.tablepvLorvoVexPositionMstHstGetEqtImpairmentHolding.HistoryDateColumn) = value
                End Set
            End Property
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Property qMasterID() As String
                Get
                    ' qMasterID is a String, returned exactly as stored.
                    Return CType(Me(Me.tablepvLorvoVexPositionMstHstGetEqtImpairmentHolding.qMasterIDColumn),String)
                End Get
                Set
                    Me(Me.tablepvLorvoVexPositionMstHstGetEqtImpairmentHolding.qMasterIDColumn) = value
                End Set
            End Property
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Property qProductType() As String
                Get
                    ' qProductType is plain text. This row does not compare it against any fixed
                    ' list of values.
                    Return CType(Me(Me.tablepvLorvoVexPositionMstHstGetEqtImpairmentHolding.qProductTypeColumn),String)
                End Get
                Set
                    Me(Me.tablepvLorvoVexPositionMstHstGetEqtImpairmentHolding.qProductTypeColumn) = value
                End Set
            End Property
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Property PurchaseDate() As Date
                Get
                    ' PurchaseDate, MarketValueDate and MaturityDate are separate columns. Nothing
                    ' here orders them: a MaturityDate earlier than PurchaseDate is stored and
                    ' returned as given.
                    Return CType(Me(Me.tablepvLorvoVexPositionMstHstGetEqtImpairmentHolding.PurchaseDateColumn),Date)
                End Get
                Set
                    Me(Me.tablepvLorvoVexPositionMstHstGetEqtImpairmentHolding.PurchaseDateColumn) = value
                End Set
            End Property
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Property MarketValueDate() As Date
                Get
                    ' MarketValueDate is a DateTime that can differ from HistoryDate. Neither date
                    ' is derived from the other in this class.
                    Return CType(Me(Me.tablepvLorvoVexPositionMstHstGetEqtImpairmentHolding.MarketValueDateColumn),Date)
                End Get
                Set
                    Me(Me.tablepvLorvoVexPositionMstHstGetEqtImpairmentHolding.MarketValueDateColumn) = value
                End Set
            End Property
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Property MaturityDate() As Date
                Get
                    ' MaturityDate has no null guard, so a holding with no maturity stored as
                    ' DBNull cannot be read through this property.
                    Return CType(Me(Me.tablepvLorvoVexPositionMstHstGetEqtImpairmentHolding.MaturityDateColumn),Date)
                End Get
                Set
                    Me(Me.tablepvLorvoVexPositionMstHstGetEqtImpairmentHolding.MaturityDateColumn) = value
                End Set
            End Property
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Property qFundCode() As String
                Get
                    ' This qFundCode reads the impairment-holding table's own column. Its value is
                    ' never copied from, or shared with, the trial-balance row's qFundCode.
                    Return CType(Me(Me.tablepvLorvoVexPositionMstHstGetEqtImpairmentHolding.qFundCodeColumn),String)
                End Get
                Set
                    Me(Me.tablepvLorvoVexPositionMstHstGetEqtImpairmentHolding.qFundCodeColumn) = value
                End Set
            End Property
            
        End Class
        
    End Class
    
End Namespace
