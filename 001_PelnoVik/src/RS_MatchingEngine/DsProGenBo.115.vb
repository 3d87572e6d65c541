Namespace RS_MatchingEngine
Partial Public Class DsProGenBo
    Inherits DataSet
    
    Partial Public Class v_LorvoVexDailyTBMstRow
        Inherits DataRow
        
        ''' <summary>
        ''' DebuggerNonUserCode makes the debugger step over this accessor, and GeneratedCode tags
        ''' it with the producing tool. Every member of these row classes carries the same pair.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property GLCode() As String
            Get
                ' GLCode has no null guard. If the cell holds DBNull, the VB CType conversion to
                ' String raises InvalidCastException straight to the caller, not the
                ' StrongTypingException used by SumDRCR further down.
                Return CType(Me(Me.tablev_LorvoVexDailyTBMst.GLCodeColumn),String)
            End Get
            Set
                ' Assignment goes through the DataRow indexer, so the column's DataType, MaxLength
                ' and AllowDBNull rules and the table's ColumnChanging/ColumnChanged events all
                ' apply. A broken rule surfaces as an exception from this setter.
                Me(Me.tablev_LorvoVexDailyTBMst.GLCodeColumn) = value
            End Set
        End Property
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property qFundCode() As String
            Get
                ' Unguarded like GLCode: a DBNull fund code fails with InvalidCastException rather
                ' than returning Nothing or an empty string.
                Return CType(Me(Me.tablev_LorvoVexDailyTBMst.qFundCodeColumn),String)
            End Get
            Set
                Me(Me.tablev_LorvoVexDailyTBMst.qFundCodeColumn) = value
            End Set
        End Property
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property qCurrencyCode() As String
            Get
                Return CType(Me(Me.tablev_LorvoVexDailyTBMst.qCurrencyCodeColumn),String)
            End Get
            Set
                Me(Me.tablev_LorvoVexDailyTBMst.qCurrencyCodeColumn) = value
            End Set
        End Property
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property ShortGL() As String
            Get
                ' Unguarded String read. ShortGL and GLCode are separate columns, and writing one
                ' leaves the other untouched.
                Return CType(Me(Me.tablev_LorvoVexDailyTBMst.ShortGLColumn),String)
            End Get
            Set
                Me(Me.tablev_LorvoVexDailyTBMst.ShortGLColumn) = value
            End Set
        End Property
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property DebitAmt() As Decimal
            Get
                ' Unguarded Decimal read. A stored 1250.50 comes back as 1250.50D with no
                ' rounding, while a DBNull cell throws InvalidCastException.
                Return CType(Me(Me.tablev_LorvoVexDailyTBMst.DebitAmtColumn),Decimal)
            End Get
            Set
                ' DebitAmt and CreditAmt are stored independently. No code shown here recomputes
                ' SumDRCR when either amount is set, so a caller that changes them must set
                ' SumDRCR itself if it needs to stay consistent.
                Me(Me.tablev_LorvoVexDailyTBMst.DebitAmtColumn) = value
            End Set
        End Property
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property CreditAmt() As Decimal
            Get
                Return CType(Me(Me.tablev_LorvoVexDailyTBMst.CreditAmtColumn),Decimal)
            End Get
            Set
                Me(Me.tablev_LorvoVexDailyTBMst.CreditAmtColumn) = value
            End Set
        End Property
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property SumDRCR() As Decimal
            Get
                Try 
                    ' The Try makes a DBNull cell fail with a descriptive StrongTypingException
                    ' instead of a bare cast error. Call IsSumDRCRNull first when the value may be
                    ' absent.
                    Return CType(Me(Me.tablev_LorvoVexDailyTBMst.SumDRCRColumn),Decimal)
                Catch e As InvalidCastException
                    ' Only InvalidCastException is translated, and the original is kept as
                    ' InnerException. Other exceptions from the indexer, such as reading a deleted
                    ' row, pass through unchanged.
                    Throw New StrongTypingException("The value for column 'SumDRCR' in table 'v_LorvoVexDailyTBMst' is DBNull.", e)
                End Try
            End Get
            Set
                ' Decimal is a value type, so this setter cannot store a null. Use SetSumDRCRNull
                ' to clear the cell. Assigning 0D stores a real zero, for which IsSumDRCRNull
                ' returns False.
                Me(Me.tablev_LorvoVexDailyTBMst.SumDRCRColumn) = value
            End Set
        End Property
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property qRptGrpID() As String
            Get
                Return CType(Me(Me.tablev_LorvoVexDailyTBMst.qRptGrpIDColumn),String)
            End Get
            Set
                Me(Me.tablev_LorvoVexDailyTBMst.qRptGrpIDColumn) = value
            End Set
        End Property
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property RptGrpDesc() As String
            Get
                ' The three report-group levels (RptGrp, RptGrp1, RptGrp2) each pair an ID column
                ' with a description column. All six are unguarded String reads.
                Return CType(Me(Me.tablev_LorvoVexDailyTBMst.RptGrpDescColumn),String)
            End Get
            Set
                Me(Me.tablev_LorvoVexDailyTBMst.RptGrpDescColumn) = value
            End Set
        End Property
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property qRptGrp1ID() As String
            Get
                Return CType(Me(Me.tablev_LorvoVexDailyTBMst.qRptGrp1IDColumn),String)
            End Get
            Set
                Me(Me.tablev_LorvoVexDailyTBMst.qRptGrp1IDColumn) = value
            End Set
        End Property
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property RptGrp1Desc() As String
            Get
                Return CType(Me(Me.tablev_LorvoVexDailyTBMst.RptGrp1DescColumn),String)
            End Get
            Set
                Me(Me.tablev_LorvoVexDailyTBMst.RptGrp1DescColumn) = value
            End Set
        End Property
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property qRptGrp2ID() As String
            Get
                Return CType(Me(Me.tablev_LorvoVexDailyTBMst.qRptGrp2IDColumn),String)
            End Get
            Set
                Me(Me.tablev_LorvoVexDailyTBMst.qRptGrp2IDColumn) = value
            End Set
        End Property
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property RptGrp2Desc() As String
            Get
                Return CType(Me(Me.tablev_LorvoVexDailyTBMst.RptGrp2DescColumn),String)
            End Get
            Set
                Me(Me.tablev_LorvoVexDailyTBMst.RptGrp2DescColumn) = value
            End Set
        End Property
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property TBType() As String
            Get
                Return CType(Me(Me.tablev_LorvoVexDailyTBMst.TBTypeColumn),String)
            End Get
            Set
                Me(Me.tablev_LorvoVexDailyTBMst.TBTypeColumn) = value
            End Set
        End Property
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property Description() As String
            Get
                Return CType(Me(Me.tablev_LorvoVexDailyTBMst.DescriptionColumn),String)
            End Get
            Set
                Me(Me.tablev_LorvoVexDailyTBMst.DescriptionColumn) = value
            End Set
        End Property
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property ValuationGL() As Boolean
            Get
                ' Unguarded Boolean read: a DBNull cell throws InvalidCastException, so a missing
                ' flag is never silently read as False.
                Return CType(Me(Me.tablev_LorvoVexDailyTBMst.ValuationGLColumn),Boolean)
            End Get
            Set
                Me(Me.tablev_LorvoVexDailyTBMst.ValuationGLColumn) = value
            End Set
        End Property
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property UTFlag() As Short
            Get
                Try 
                    ' Guarded Short read. The parameter type limits writes to -32768..32767, so a
                    ' wider Integer must be narrowed by the caller before assignment.
                    Return CType(Me(Me.tablev_LorvoVexDailyTBMst.UTFlagColumn),Short)
                Catch e As InvalidCastException
                    Throw New StrongTypingException("The value for column 'UTFlag' in table 'v_LorvoVexDailyTBMst' is DBNull.", e)
                End Try
            End Get
            Set
                ' Assigning 0 stores a real zero. Only SetUTFlagNull makes IsUTFlagNull return
                ' True.
                Me(Me.tablev_LorvoVexDailyTBMst.UTFlagColumn) = value
            End Set
        End Property
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property FundCurrency() As String
            Get
                Try 
                    ' FundCurrency, qManagerCode, FundDesc and FundName share the guarded pattern.
                    ' Read them as, for example, If Not row.IsFundCurrencyNull() Then cur =
                    ' row.FundCurrency, or the getter throws StrongTypingException.
                    Return CType(Me(Me.tablev_LorvoVexDailyTBMst.FundCurrencyColumn),String)
                Catch e As InvalidCastException
                    Throw New StrongTypingException("The value for column 'FundCurrency' in table 'v_LorvoVexDailyTBMst' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablev_LorvoVexDailyTBMst.FundCurrencyColumn) = value
            End Set
        End Property
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property qManagerCode() As String
            Get
                Try 
                    Return CType(Me(Me.tablev_LorvoVexDailyTBMst.qManagerCodeColumn),String)
                Catch e As InvalidCastException
                    Throw New StrongTypingException("The value for column 'qManagerCode' in table 'v_LorvoVexDailyTBMst' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablev_LorvoVexDailyTBMst.qManagerCodeColumn) = value
            End Set
        End Property
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property FundDesc() As String
            Get
                Try 
                    Return CType(Me(Me.tablev_LorvoVexDailyTBMst.FundDescColumn),String)
                Catch e As InvalidCastException
                    Throw New StrongTypingException("The value for column 'FundDesc' in table 'v_LorvoVexDailyTBMst' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablev_LorvoVexDailyTBMst.FundDescColumn) = value
            End Set
        End Property
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property FundName() As String
            Get
                Try 
                    Return CType(Me(Me.tablev_LorvoVexDailyTBMst.FundNameColumn),String)
                Catch e As InvalidCastException
                    Throw New StrongTypingException("The value for column 'FundName' in table 'v_LorvoVexDailyTBMst' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablev_LorvoVexDailyTBMst.FundNameColumn) = value
            End Set
        End Property
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property NAV() As Decimal
            Get
                Try 
                    ' Guarded Decimal read. A DBNull NAV and a NAV of 0D are distinct states, told
                    ' apart only by IsNAVNull.
                    Return CType(Me(Me.tablev_LorvoVexDailyTBMst.NAVColumn),Decimal)
                Catch e As InvalidCastException
                    Throw New StrongTypingException("The value for column 'NAV' in table 'v_LorvoVexDailyTBMst' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablev_LorvoVexDailyTBMst.NAVColumn) = value
            End Set
        End Property
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property CashFlag() As Short
            Get
                ' CashFlag is read without a guard, unlike UTFlag, so a DBNull cell raises
                ' InvalidCastException directly.
                Return CType(Me(Me.tablev_LorvoVexDailyTBMst.CashFlagColumn),Short)
            End Get
            Set
                Me(Me.tablev_LorvoVexDailyTBMst.CashFlagColumn) = value
            End Set
        End Property
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function IsSumDRCRNull() As Boolean
            ' DataRow.IsNull(DataColumn) checks the row's default version and is True only for
            ' DBNull. A zero amount or an empty string counts as not null.
            Return Me.IsNull(Me.tablev_LorvoVexDailyTBMst.SumDRCRColumn)
        End Function
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub SetSumDRCRNull()
            ' Convert.DBNull is DBNull.Value. After this call IsSumDRCRNull returns True and the
            ' SumDRCR getter throws StrongTypingException. The write still fails if the column
            ' disallows DBNull.
            Me(Me.tablev_LorvoVexDailyTBMst.SumDRCRColumn) = System.Convert.DBNull
        End Sub
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function IsUTFlagNull() As Boolean
            ' UTFlag is the only Short column here with a null test. CashFlag has none, so its
            ' getter is the only check.
            Return Me.IsNull(Me.tablev_LorvoVexDailyTBMst.UTFlagColumn)
        End Function
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub SetUTFlagNull()
            Me(Me.tablev_LorvoVexDailyTBMst.UTFlagColumn) = System.Convert.DBNull
        End Sub
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function IsFundCurrencyNull() As Boolean
            ' Use this test before reading FundCurrency. qCurrencyCode is a separate, unguarded
            ' column, and reading it never consults FundCurrency's null state.
            Return Me.IsNull(Me.tablev_LorvoVexDailyTBMst.FundCurrencyColumn)
        End Function
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub SetFundCurrencyNull()
            ' Clears FundCurrency to DBNull. Assigning Nothing through the FundCurrency property
            ' is not used here to express absence.
            Me(Me.tablev_LorvoVexDailyTBMst.FundCurrencyColumn) = System.Convert.DBNull
        End Sub
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function IsqManagerCodeNull() As Boolean
            Return Me.IsNull(Me.tablev_LorvoVexDailyTBMst.qManagerCodeColumn)
        End Function
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub SetqManagerCodeNull()
            Me(Me.tablev_LorvoVexDailyTBMst.qManagerCodeColumn) = System.Convert.DBNull
        End Sub
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function IsFundDescNull() As Boolean
            ' FundDesc and FundName each have their own null pair, so one can be DBNull while the
            ' other holds text.
            Return Me.IsNull(Me.tablev_LorvoVexDailyTBMst.FundDescColumn)
        End Function
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub SetFundDescNull()
            Me(Me.tablev_LorvoVexDailyTBMst.FundDescColumn) = System.Convert.DBNull
        End Sub
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function IsFundNameNull() As Boolean
            Return Me.IsNull(Me.tablev_LorvoVexDailyTBMst.FundNameColumn)
        End Function
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub SetFundNameNull()
            Me(Me.tablev_LorvoVexDailyTBMst.FundNameColumn) = System.Convert.DBNull
        End Sub
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function IsNAVNull() As Boolean
            ' True when NAV holds DBNull. This is the only way to tell a missing NAV from a stored
            ' 0D without catching StrongTypingException.
            Return Me.IsNull(Me.tablev_LorvoVexDailyTBMst.NAVColumn)
        End Function
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub SetNAVNull()
            ' Sets NAV to DBNull, subject to the column's AllowDBNull rule. A later read of NAV
            ' throws until a Decimal is assigned again.
            Me(Me.tablev_LorvoVexDailyTBMst.NAVColumn) = System.Convert.DBNull
        End Sub
    End Class
    
    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    Public Class pv_LorvoVexDailyTBMstGetLstYearUnrealisedGLRow
        Inherits DataRow
        
        ''' <summary>
        ''' Owning typed table, cached once in the constructor. ShortGL uses it to find its
        ''' DataColumn, so it must be the table that created the row.
        ''' </summary>
        Private tablepv_LorvoVexDailyTBMstGetLstYearUnrealisedGL As pv_LorvoVexDailyTBMstGetLstYearUnrealisedGLDataTable
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Friend Sub New(ByVal rb As DataRowBuilder)
            ' The base constructor attaches the row to its table through the builder. It runs
            ' first because Me.Table is only usable after it returns.
            MyBase.New(rb)
            ' The cast throws InvalidCastException if the builder belongs to a table of another
            ' type, so this row can only be created by
            ' pv_LorvoVexDailyTBMstGetLstYearUnrealisedGLDataTable.
            Me.tablepv_LorvoVexDailyTBMstGetLstYearUnrealisedGL = CType(Me.Table,pv_LorvoVexDailyTBMstGetLstYearUnrealisedGLDataTable)
        End Sub
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property ShortGL() As String
            Get
                ' Unguarded String read: a DBNull ShortGL raises InvalidCastException to the
                ' caller.
                Return CType(Me(Me.tablepv_LorvoVexDailyTBMstGetLstYearUnrealisedGL.ShortGLColumn),String)
            End Get
            Set
                ' The write goes through the indexer, so the column's constraints and the table's
                ' change events apply as in the other row classes.
                Me(Me.tablepv_LorvoVexDailyTBMstGetLstYearUnrealisedGL.ShortGLColumn) = value
            End Set
        End Property
        
    End Class
    
    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    Partial Public Class pv_LorvoVexDailyTBMstEndOfYearRolloverRow
        Inherits DataRow
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Friend Sub New(ByVal rb As DataRowBuilder)
            ' The base constructor binds the row to its table before the cast below reads
            ' Me.Table.
            MyBase.New(rb)
            ' Caches the owning table for the column lookups in every property of this class. The
            ' cast fails if the row builder comes from a different table type.
            Me.tablepv_LorvoVexDailyTBMstEndOfYearRollover = CType(Me.Table,pv_LorvoVexDailyTBMstEndOfYearRolloverDataTable)
        End Sub
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property TBDate() As Date
            Get
                Try 
                    ' Every getter in this class is guarded, so any DBNull read here yields
                    ' StrongTypingException rather than a bare InvalidCastException.
                    Return CType(Me(Me.tablepv_LorvoVexDailyTBMstEndOfYearRollover.TBDateColumn),Date)
                Catch e As InvalidCastException
                    ' The message is split with & _ only to keep source lines short. At run time
                    ' it is one string naming the column and table.
                    Throw New StrongTypingException("The value for column 'TBDate' in table 'pv_LorvoVexDailyTBMstEndOfYearRollover' is DBNull"& _ 
                            ".", e)
                End Try
            End Get
            Set
                ' Date is a value type, and in VB assigning Nothing stores Date.MinValue, not
                ' DBNull. Use SetTBDateNull to clear the date.
                Me(Me.tablepv_LorvoVexDailyTBMstEndOfYearRollover.TBDateColumn) = value
            End Set
        End Property
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property GLCode() As String
            Get
                Try 
                    ' Unlike GLCode on v_LorvoVexDailyTBMstRow, this GLCode is guarded and has its
                    ' own IsGLCodeNull/SetGLCodeNull pair.
                    Return CType(Me(Me.tablepv_LorvoVexDailyTBMstEndOfYearRollover.GLCodeColumn),String)
                Catch e As InvalidCastException
                    Throw New StrongTypingException("The value for column 'GLCode' in table 'pv_LorvoVexDailyTBMstEndOfYearRollover' is DBNul"& _ 
                            "l.", e)
                End Try
            End Get
            Set
                Me(Me.tablepv_LorvoVexDailyTBMstEndOfYearRollover.GLCodeColumn) = value
            End Set
        End Property
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property qFundCode() As String
            Get
                Try 
                    Return CType(Me(Me.tablepv_LorvoVexDailyTBMstEndOfYearRollover.qFundCodeColumn),String)
                Catch e As InvalidCastException
                    Throw New StrongTypingException("The value for column 'qFundCode' in table 'pv_LorvoVexDailyTBMstEndOfYearRollover' is DB"& _ 
                            "Null.", e)
                End Try
            End Get
            Set
                Me(Me.tablepv_LorvoVexDailyTBMstEndOfYearRollover.qFundCodeColumn) = value
            End Set
        End Property
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property qCurrencyCode() As String
            Get
                Try 
                    Return CType(Me(Me.tablepv_LorvoVexDailyTBMstEndOfYearRollover.qCurrencyCodeColumn),String)
                Catch e As InvalidCastException
                    Throw New StrongTypingException("The value for column 'qCurrencyCode' in table 'pv_LorvoVexDailyTBMstEndOfYearRollover' "& _ 
                            "is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablepv_LorvoVexDailyTBMstEndOfYearRollover.qCurrencyCodeColumn) = value
            End Set
        End Property
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property TBType() As String
            Get
                Try 
                    ' TBType, qRptGrpID, DebitAmount and CreditAmount are guarded in the same way.
                    ' Catch StrongTypingException if no null test is available for them.
                    Return CType(Me(Me.tablepv_LorvoVexDailyTBMstEndOfYearRollover.TBTypeColumn),String)
                Catch e As InvalidCastException
                    Throw New StrongTypingException("The value for column 'TBType' in table 'pv_LorvoVexDailyTBMstEndOfYearRollover' is DBNul"& _ 
                            "l.", e)
                End Try
            End Get
            Set
                Me(Me.tablepv_LorvoVexDailyTBMstEndOfYearRollover.TBTypeColumn) = value
            End Set
        End Property
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property qRptGrpID() As String
            Get
                Try 
                    Return CType(Me(Me.tablepv_LorvoVexDailyTBMstEndOfYearRollover.qRptGrpIDColumn),String)
                Catch e As InvalidCastException
                    Throw New StrongTypingException("The value for column 'qRptGrpID' in table 'pv_LorvoVexDailyTBMstEndOfYearRollover' is DB"& _ 
                            "Null.", e)
                End Try
            End Get
            Set
                Me(Me.tablepv_LorvoVexDailyTBMstEndOfYearRollover.qRptGrpIDColumn) = value
            End Set
        End Property
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property DebitAmount() As Decimal
            Get
                Try 
                    ' These columns are named DebitAmount/CreditAmount, while the daily table uses
                    ' DebitAmt/CreditAmt. Code copying values between the two row types must map
                    ' the names explicitly.
                    Return CType(Me(Me.tablepv_LorvoVexDailyTBMstEndOfYearRollover.DebitAmountColumn),Decimal)
                Catch e As InvalidCastException
                    Throw New StrongTypingException("The value for column 'DebitAmount' in table 'pv_LorvoVexDailyTBMstEndOfYearRollover' is "& _ 
                            "DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablepv_LorvoVexDailyTBMstEndOfYearRollover.DebitAmountColumn) = value
            End Set
        End Property
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property CreditAmount() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tablepv_LorvoVexDailyTBMstEndOfYearRollover.CreditAmountColumn),Decimal)
                Catch e As InvalidCastException
                    Throw New StrongTypingException("The value for column 'CreditAmount' in table 'pv_LorvoVexDailyTBMstEndOfYearRollover' i"& _ 
                            "s DBNull.", e)
                End Try
            End Get
            Set
                ' Like DebitAmount, this setter boxes the Decimal into the cell. No null can be
                ' passed here, because the parameter is a value type.
                Me(Me.tablepv_LorvoVexDailyTBMstEndOfYearRollover.CreditAmountColumn) = value
            End Set
        End Property
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function IsTBDateNull() As Boolean
            ' Test this before reading TBDate. For example, a rollover row loaded with no date
            ' returns True here, and reading TBDate would throw.
            Return Me.IsNull(Me.tablepv_LorvoVexDailyTBMstEndOfYearRollover.TBDateColumn)
        End Function
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub SetTBDateNull()
            ' After this call IsTBDateNull returns True. Assigning any Date, including
            ' Date.MinValue, makes it False again.
            Me(Me.tablepv_LorvoVexDailyTBMstEndOfYearRollover.TBDateColumn) = System.Convert.DBNull
        End Sub
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function IsGLCodeNull() As Boolean
            Return Me.IsNull(Me.tablepv_LorvoVexDailyTBMstEndOfYearRollover.GLCodeColumn)
        End Function
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub SetGLCodeNull()
            ' Clears GLCode to DBNull, provided the column allows DBNull. Otherwise the indexer
            ' throws and the old value stays.
            Me(Me.tablepv_LorvoVexDailyTBMstEndOfYearRollover.GLCodeColumn) = System.Convert.DBNull
        End Sub
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function IsqFundCodeNull() As Boolean
            ' True only for DBNull, so an empty-string fund code still counts as present.
            Return Me.IsNull(Me.tablepv_LorvoVexDailyTBMstEndOfYearRollover.qFundCodeColumn)
        End Function
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub SetqFundCodeNull()
            Me(Me.tablepv_LorvoVexDailyTBMstEndOfYearRollover.qFundCodeColumn) = System.Convert.DBNull
        End Sub
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function IsqCurrencyCodeNull() As Boolean
            ' Guards the qCurrencyCode getter above, which throws StrongTypingException when this
            ' returns True.
            Return Me.IsNull(Me.tablepv_LorvoVexDailyTBMstEndOfYearRollover.qCurrencyCodeColumn)
        End Function
        
    End Class
    
End Class
End Namespace
