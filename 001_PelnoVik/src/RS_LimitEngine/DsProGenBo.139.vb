Option Strict Off
Option Explicit On

Namespace RS_LimitEngine
Partial Public Class DsProGenBo
    Inherits Global.System.Data.DataSet
    
    Partial Public Class spGetMissOutMaturedCshHoldingToGenerateMaturityRow
        Inherits Global.System.Data.DataRow
        
        ''' <summary>
        ''' DebuggerNonUserCode makes the debugger step over these accessors under Just My Code, so
        ''' an exception thrown here is shown at the caller's line.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property UnrealisedGainsStock() As Decimal
            Get
                ' Nothing is cached between reads. Every call goes through the row indexer and
                ' converts again, so a value changed by another setter, by a merge or by a fill of
                ' the table shows up on the next read.
                Try 
                    ' With Option Strict Off, CType here is a Visual Basic conversion rather than
                    ' a plain unbox, so a stored Double or numeric String is converted to Decimal.
                    ' DBNull.Value cannot be converted and raises the InvalidCastException caught
                    ' below.
                    Return CType(Me(Me.tablespGetMissOutMaturedCshHoldingToGenerateMaturity.UnrealisedGainsStockColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    ' Only InvalidCastException is turned into StrongTypingException, and the
                    ' original is kept as the inner exception. An OverflowException, or an
                    ' ArgumentException from the row indexer, passes through unchanged. The two
                    ' string pieces join into the full table name, so both halves must still match
                    ' it after a rename.
                    Throw New Global.System.Data.StrongTypingException("The value for column 'UnrealisedGainsStock' in table 'spGetMissOutMaturedCshHoldi"& _ 
                            "ngToGenerateMaturity' is DBNull.", e)
                End Try
            End Get
            Set
                ' Assigning through the row indexer marks an Unchanged row as Modified and raises
                ' the table's ColumnChanging and ColumnChanged events. The Decimal parameter can
                ' never carry DBNull, so this setter cannot empty the column.
                Me(Me.tablespGetMissOutMaturedCshHoldingToGenerateMaturity.UnrealisedGainsStockColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property DRGainsStock() As String
            Get
                ' The indexer reads DataRowVersion.Default. While the row is inside BeginEdit,
                ' that is the proposed value; otherwise it is the current one. So an edit that has
                ' not yet been ended or cancelled is already visible here.
                Try 
                    ' An empty String column arrives as DBNull.Value, which does not convert to
                    ' String and lands in the catch. A zero-length text value is a real value and
                    ' is returned as stored.
                    Return CType(Me(Me.tablespGetMissOutMaturedCshHoldingToGenerateMaturity.DRGainsStockColumn),String)
                Catch e As Global.System.InvalidCastException
                    ' StrongTypingException derives from DataException, so a caller's handler for
                    ' DataException also catches this failure. The cast error that caused it stays
                    ' available through InnerException.
                    Throw New Global.System.Data.StrongTypingException("The value for column 'DRGainsStock' in table 'spGetMissOutMaturedCshHoldingToGener"& _ 
                            "ateMaturity' is DBNull.", e)
                End Try
            End Get
            Set
                ' The column's own data type decides what may be stored. A value it cannot hold
                ' makes the indexer throw ArgumentException here, not StrongTypingException.
                Me(Me.tablespGetMissOutMaturedCshHoldingToGenerateMaturity.DRGainsStockColumn) = value
            End Set
        End Property
        
        ''' <summary>
        ''' Reading CRGainsStock raises no ColumnChanging or ColumnChanged event and leaves RowState
        ''' as it was. Only the setter below touches the row's change tracking.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property CRGainsStock() As String
            Get
                ' After the row has been deleted, its current version no longer exists, and the
                ' indexer throws DeletedRowInaccessibleException. That is not an
                ' InvalidCastException, so it leaves this getter without being wrapped.
                Try 
                    ' If the column holds something other than text, the Visual Basic String
                    ' conversion turns it into text instead of failing. Only DBNull, or a value
                    ' that conversion cannot handle, reaches the catch.
                    Return CType(Me(Me.tablespGetMissOutMaturedCshHoldingToGenerateMaturity.CRGainsStockColumn),String)
                Catch e As Global.System.InvalidCastException
                    ' The message is fixed text that names only the column and table, not the
                    ' row's key or position. A caller that needs to know which row failed must
                    ' catch this and add that detail itself.
                    Throw New Global.System.Data.StrongTypingException("The value for column 'CRGainsStock' in table 'spGetMissOutMaturedCshHoldingToGener"& _ 
                            "ateMaturity' is DBNull.", e)
                End Try
            End Get
            Set
                ' The write changes only the current version of the row. The original version
                ' stays until AcceptChanges, so RejectChanges can still restore the earlier value.
                Me(Me.tablespGetMissOutMaturedCshHoldingToGenerateMaturity.CRGainsStockColumn) = value
            End Set
        End Property
        
        ''' <summary>
        ''' UnrealisedGainsExchg follows the same read and write path as UnrealisedGainsStock but
        ''' over its own column. Writing one never alters the other, and either may be DBNull while
        ''' the other holds a number.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property UnrealisedGainsExchg() As Decimal
            Get
                ' If the column stores a Double, the conversion keeps at most 15 significant
                ' digits. For example, a stored 1234567.891234567891 reads back as
                ' 1234567.89123457.
                Try 
                    ' A stored Double beyond the Decimal range, about 7.9E28 (for example 1E30),
                    ' cannot convert and raises OverflowException rather than
                    ' StrongTypingException.
                    Return CType(Me(Me.tablespGetMissOutMaturedCshHoldingToGenerateMaturity.UnrealisedGainsExchgColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'UnrealisedGainsExchg' in table 'spGetMissOutMaturedCshHoldin"& _ 
                            "gToGenerateMaturity' is DBNull.", e)
                End Try
            End Get
            Set
                ' If a ColumnChanging handler throws, the exception passes through this setter
                ' unchanged and the new value is not stored.
                Me(Me.tablespGetMissOutMaturedCshHoldingToGenerateMaturity.UnrealisedGainsExchgColumn) = value
            End Set
        End Property
        
        ''' <summary>
        ''' DRGainsExchg and CRGainsExchg are text columns beside the Decimal UnrealisedGainsExchg
        ''' amount. Nothing in this row class derives either text from the amount or the amount from
        ''' the text.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property DRGainsExchg() As String
            Get
                Try 
                    Return CType(Me(Me.tablespGetMissOutMaturedCshHoldingToGenerateMaturity.DRGainsExchgColumn),String)
                Catch e As Global.System.InvalidCastException
                    ' Every typed getter in this row class turns InvalidCastException into
                    ' StrongTypingException the same way. One catch of StrongTypingException
                    ' therefore covers an empty value in any of these columns.
                    Throw New Global.System.Data.StrongTypingException("The value for column 'DRGainsExchg' in table 'spGetMissOutMaturedCshHoldingToGenera"& _ 
                            "teMaturity' is DBNull.", e)
                End Try
            End Get
            Set
                ' Inside BeginEdit, this write goes only to the proposed version. RowState changes
                ' and constraint checks wait until EndEdit, and CancelEdit discards the value.
                Me(Me.tablespGetMissOutMaturedCshHoldingToGenerateMaturity.DRGainsExchgColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property CRGainsExchg() As String
            Get
                Try 
                    ' The DBNull rule applies to each column on its own. Reading the paired amount
                    ' successfully does not mean this text column holds a value.
                    Return CType(Me(Me.tablespGetMissOutMaturedCshHoldingToGenerateMaturity.CRGainsExchgColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'CRGainsExchg' in table 'spGetMissOutMaturedCshHoldingToGener"& _ 
                            "ateMaturity' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablespGetMissOutMaturedCshHoldingToGenerateMaturity.CRGainsExchgColumn) = value
            End Set
        End Property
        
        ''' <summary>
        ''' ValGains is read and written as Decimal, unlike the Double columns further down. Sums of
        ''' ValGains values keep exact decimal digits, for example 0.1 + 0.2 = 0.3, while the same
        ''' sum in Double gives 0.30000000000000004.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property ValGains() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tablespGetMissOutMaturedCshHoldingToGenerateMaturity.ValGainsColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    ' The throw sits inside the Catch, so the outer exception's stack starts at
                    ' this getter. The original stack trace of the failed cast survives only
                    ' inside the inner exception.
                    Throw New Global.System.Data.StrongTypingException("The value for column 'ValGains' in table 'spGetMissOutMaturedCshHoldingToGenerateM"& _ 
                            "aturity' is DBNull.", e)
                End Try
            End Get
            Set
                ' A ColumnChanging handler can replace e.ProposedValue before it is stored. The
                ' column can therefore end up holding something other than the Decimal passed to
                ' this setter.
                Me(Me.tablespGetMissOutMaturedCshHoldingToGenerateMaturity.ValGainsColumn) = value
            End Set
        End Property
        
        ''' <summary>
        ''' CheckValReturn, Ratio, PriceCurr, PurchaseYTM, ValueYTM, qRank and BndCalc_c are the
        ''' seven Double properties of this row. Each applies the Visual Basic Double conversion and
        ''' the same DBNull rule in its getter.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property CheckValReturn() As Double
            Get
                Try 
                    ' For Double columns DBNull never becomes NaN or 0. Reading it throws, so a
                    ' missing value cannot pass for a computed one.
                    Return CType(Me(Me.tablespGetMissOutMaturedCshHoldingToGenerateMaturity.CheckValReturnColumn),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'CheckValReturn' in table 'spGetMissOutMaturedCshHoldingToGe"& _ 
                            "nerateMaturity' is DBNull.", e)
                End Try
            End Get
            Set
                ' When the column itself is of type Double, NaN and infinity are accepted here
                ' like any other Double and are later read back unchanged, without an exception.
                Me(Me.tablespGetMissOutMaturedCshHoldingToGenerateMaturity.CheckValReturnColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property Ratio() As Double
            Get
                Try 
                    ' Only DBNull throws. A stored Ratio of 0 is returned normally, so callers
                    ' that divide by it must test for zero themselves.
                    Return CType(Me(Me.tablespGetMissOutMaturedCshHoldingToGenerateMaturity.RatioColumn),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Ratio' in table 'spGetMissOutMaturedCshHoldingToGenerateMatu"& _ 
                            "rity' is DBNull.", e)
                End Try
            End Get
            Set
                ' The parameter is a Double, so a Ratio computed as a nonzero Double divided by
                ' 0.0 arrives here as infinity, or as NaN for 0.0 divided by 0.0, rather than as
                ' an error. It is stored if the column's type can hold it.
                Me(Me.tablespGetMissOutMaturedCshHoldingToGenerateMaturity.RatioColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property PriceCurr() As Double
            Get
                Try 
                    ' If the column stores a Decimal, the conversion to Double rounds to the
                    ' nearest binary value. A stored 0.1 then comes back as the closest Double,
                    ' not exactly one tenth.
                    Return CType(Me(Me.tablespGetMissOutMaturedCshHoldingToGenerateMaturity.PriceCurrColumn),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'PriceCurr' in table 'spGetMissOutMaturedCshHoldingToGenerate"& _ 
                            "Maturity' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablespGetMissOutMaturedCshHoldingToGenerateMaturity.PriceCurrColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property PurchaseYTM() As Double
            Get
                Try 
                    ' If the column stores text, the Visual Basic conversion parses it with the
                    ' current culture. The same text, such as "1,5", can therefore read as
                    ' different numbers on machines with different culture settings, or fail.
                    Return CType(Me(Me.tablespGetMissOutMaturedCshHoldingToGenerateMaturity.PurchaseYTMColumn),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'PurchaseYTM' in table 'spGetMissOutMaturedCshHoldingToGenera"& _ 
                            "teMaturity' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablespGetMissOutMaturedCshHoldingToGenerateMaturity.PurchaseYTMColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property ValueYTM() As Double
            Get
                Try 
                    Return CType(Me(Me.tablespGetMissOutMaturedCshHoldingToGenerateMaturity.ValueYTMColumn),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'ValueYTM' in table 'spGetMissOutMaturedCshHoldingToGenerateM"& _ 
                            "aturity' is DBNull.", e)
                End Try
            End Get
            Set
                ' Writing ValueYTM does not touch PurchaseYTM, and nothing in this class keeps
                ' PurchaseYTM and ValueYTM in step with each other.
                Me(Me.tablespGetMissOutMaturedCshHoldingToGenerateMaturity.ValueYTMColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property AccruedInterest() As Decimal
            Get
                Try 
                    ' A caller that must tolerate an empty AccruedInterest has to test the column
                    ' for DBNull before reading. Once this getter throws, the row still holds
                    ' DBNull.
                    Return CType(Me(Me.tablespGetMissOutMaturedCshHoldingToGenerateMaturity.AccruedInterestColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    ' This exception names only AccruedInterest. A caller that reads several
                    ' columns learns nothing about which other columns of the same row are also
                    ' empty until it reads each of them.
                    Throw New Global.System.Data.StrongTypingException("The value for column 'AccruedInterest' in table 'spGetMissOutMaturedCshHoldingToGe"& _ 
                            "nerateMaturity' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablespGetMissOutMaturedCshHoldingToGenerateMaturity.AccruedInterestColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property DRAccruedInt() As String
            Get
                Try 
                    ' A stored String is returned exactly as held, with no trimming. Leading and
                    ' trailing spaces, and letter case, reach the caller unchanged.
                    Return CType(Me(Me.tablespGetMissOutMaturedCshHoldingToGenerateMaturity.DRAccruedIntColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'DRAccruedInt' in table 'spGetMissOutMaturedCshHoldingToGene"& _ 
                            "rateMaturity' is DBNull.", e)
                End Try
            End Get
            Set
                ' When the column has a MaxLength, a longer String makes the indexer throw
                ' ArgumentException, and the column keeps its earlier value.
                Me(Me.tablespGetMissOutMaturedCshHoldingToGenerateMaturity.DRAccruedIntColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property CRAccruedInt() As String
            Get
                Try 
                    Return CType(Me(Me.tablespGetMissOutMaturedCshHoldingToGenerateMaturity.CRAccruedIntColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'CRAccruedInt' in table 'spGetMissOutMaturedCshHoldingToGene"& _ 
                            "rateMaturity' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablespGetMissOutMaturedCshHoldingToGenerateMaturity.CRAccruedIntColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property AmortAccreation() As Decimal
            Get
                Try 
                    ' Same conversion and error rules as the other Decimal columns. Overflow and a
                    ' wrong column type are not turned into typing errors.
                    Return CType(Me(Me.tablespGetMissOutMaturedCshHoldingToGenerateMaturity.AmortAccreationColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'AmortAccreation' in table 'spGetMissOutMaturedCshHoldingToGe"& _ 
                            "nerateMaturity' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablespGetMissOutMaturedCshHoldingToGenerateMaturity.AmortAccreationColumn) = value
            End Set
        End Property
        
        ''' <summary>
        ''' DRAmortAccre and CRAmortAccre are text columns beside AmortAccreation. Their getters
        ''' apply only the Visual Basic String cast, which leaves a stored String as it is.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property DRAmortAccre() As String
            Get
                Try 
                    Return CType(Me(Me.tablespGetMissOutMaturedCshHoldingToGenerateMaturity.DRAmortAccreColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'DRAmortAccre' in table 'spGetMissOutMaturedCshHoldingToGener"& _ 
                            "ateMaturity' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablespGetMissOutMaturedCshHoldingToGenerateMaturity.DRAmortAccreColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property CRAmortAccre() As String
            Get
                Try 
                    Return CType(Me(Me.tablespGetMissOutMaturedCshHoldingToGenerateMaturity.CRAmortAccreColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'CRAmortAccre' in table 'spGetMissOutMaturedCshHoldingToGener"& _ 
                            "ateMaturity' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablespGetMissOutMaturedCshHoldingToGenerateMaturity.CRAmortAccreColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property Diminution() As Decimal
            Get
                Try 
                    ' A Diminution of 0 and an empty Diminution differ: the first returns 0, the
                    ' second throws StrongTypingException.
                    Return CType(Me(Me.tablespGetMissOutMaturedCshHoldingToGenerateMaturity.DiminutionColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Diminution' in table 'spGetMissOutMaturedCshHoldingToGenerat"& _ 
                            "eMaturity' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablespGetMissOutMaturedCshHoldingToGenerateMaturity.DiminutionColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property DRDiminution() As String
            Get
                Try 
                    Return CType(Me(Me.tablespGetMissOutMaturedCshHoldingToGenerateMaturity.DRDiminutionColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'DRDiminution' in table 'spGetMissOutMaturedCshHoldingToGene"& _ 
                            "rateMaturity' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablespGetMissOutMaturedCshHoldingToGenerateMaturity.DRDiminutionColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property CRDiminution() As String
            Get
                Try 
                    Return CType(Me(Me.tablespGetMissOutMaturedCshHoldingToGenerateMaturity.CRDiminutionColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'CRDiminution' in table 'spGetMissOutMaturedCshHoldingToGene"& _ 
                            "rateMaturity' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablespGetMissOutMaturedCshHoldingToGenerateMaturity.CRDiminutionColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property qBankAccNo() As String
            Get
                Try 
                    ' No numeric conversion happens for a stored String. An account text with
                    ' leading zeros, such as "0012", therefore comes back as "0012" and is not
                    ' shortened to 12.
                    Return CType(Me(Me.tablespGetMissOutMaturedCshHoldingToGenerateMaturity.qBankAccNoColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'qBankAccNo' in table 'spGetMissOutMaturedCshHoldingToGenerat"& _ 
                            "eMaturity' is DBNull.", e)
                End Try
            End Get
            Set
                ' Assigning the same text again still counts as a change for the row's events,
                ' even if the value is the same.
                Me(Me.tablespGetMissOutMaturedCshHoldingToGenerateMaturity.qBankAccNoColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property qIntSector() As Short
            Get
                Try 
                    ' The Short conversion only accepts -32768 to 32767. A stored whole number
                    ' such as 40000 raises OverflowException, which escapes the catch and is not
                    ' reported as a typing error.
                    Return CType(Me(Me.tablespGetMissOutMaturedCshHoldingToGenerateMaturity.qIntSectorColumn),Short)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'qIntSector' in table 'spGetMissOutMaturedCshHoldingToGenerat"& _ 
                            "eMaturity' is DBNull.", e)
                End Try
            End Get
            Set
                ' The Short parameter already limits what can be written to -32768 to 32767, so
                ' the setter cannot itself cause an overflow.
                Me(Me.tablespGetMissOutMaturedCshHoldingToGenerateMaturity.qIntSectorColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property qRank() As Double
            Get
                Try 
                    ' A whole number read from this column comes back as a Double. A stored 3
                    ' reads as 3.0 and compares equal to the Integer 3.
                    Return CType(Me(Me.tablespGetMissOutMaturedCshHoldingToGenerateMaturity.qRankColumn),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'qRank' in table 'spGetMissOutMaturedCshHoldingToGenerateMatu"& _ 
                            "rity' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablespGetMissOutMaturedCshHoldingToGenerateMaturity.qRankColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property Board() As String
            Get
                Try 
                    Return CType(Me(Me.tablespGetMissOutMaturedCshHoldingToGenerateMaturity.BoardColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Board' in table 'spGetMissOutMaturedCshHoldingToGenerateMatu"& _ 
                            "rity' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablespGetMissOutMaturedCshHoldingToGenerateMaturity.BoardColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property CloseCycle() As Integer
            Get
                Try 
                    ' If the column holds a fractional number, the Visual Basic conversion to
                    ' Integer uses banker's rounding, so 2.5 reads as 2 and 3.5 reads as 4, with
                    ' no error.
                    Return CType(Me(Me.tablespGetMissOutMaturedCshHoldingToGenerateMaturity.CloseCycleColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'CloseCycle' in table 'spGetMissOutMaturedCshHoldingToGenerat"& _ 
                            "eMaturity' is DBNull.", e)
                End Try
            End Get
            Set
                ' Writing an Integer into a column typed differently is left to the column's
                ' conversion. If that fails, the indexer throws ArgumentException.
                Me(Me.tablespGetMissOutMaturedCshHoldingToGenerateMaturity.CloseCycleColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property LCD() As Date
            Get
                Try 
                    ' An empty date throws instead of reading back as Date.MinValue, so date
                    ' comparisons never see a silent default. Callers that accept an empty date
                    ' must test DataRow.IsNull on this column first.
                    Return CType(Me(Me.tablespGetMissOutMaturedCshHoldingToGenerateMaturity.LCDColumn),Date)
                Catch e As Global.System.InvalidCastException
                    ' If the column stores text that is not a valid date, the failed Visual Basic
                    ' date conversion also raises InvalidCastException. It arrives here and is
                    ' reported with this same DBNull message even though the column is not empty.
                    Throw New Global.System.Data.StrongTypingException("The value for column 'LCD' in table 'spGetMissOutMaturedCshHoldingToGenerateMatur"& _ 
                            "ity' is DBNull.", e)
                End Try
            End Get
            Set
                ' Writing a Date replaces both the day and the time of day stored in the column.
                ' The setter does not strip the time.
                Me(Me.tablespGetMissOutMaturedCshHoldingToGenerateMaturity.LCDColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property NCD() As Date
            Get
                Try 
                    ' This column is read on its own. A successful read of LCD says nothing about
                    ' whether this one holds a value.
                    Return CType(Me(Me.tablespGetMissOutMaturedCshHoldingToGenerateMaturity.NCDColumn),Date)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'NCD' in table 'spGetMissOutMaturedCshHoldingToGenerateMatur"& _ 
                            "ity' is DBNull.", e)
                End Try
            End Get
            Set
                ' Writing NCD is not checked against LCD. Nothing in this row class requires one
                ' date to come before the other, and either may be set without the other.
                Me(Me.tablespGetMissOutMaturedCshHoldingToGenerateMaturity.NCDColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property BndCalc_c() As Double
            Get
                Try 
                    Return CType(Me(Me.tablespGetMissOutMaturedCshHoldingToGenerateMaturity.BndCalc_cColumn),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'BndCalc_c' in table 'spGetMissOutMaturedCshHoldingToGenera"& _ 
                            "teMaturity' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablespGetMissOutMaturedCshHoldingToGenerateMaturity.BndCalc_cColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property ExFaceValue() As Decimal
            Get
                Try 
                    ' As with the other Decimal columns, reading never returns 0 for an empty
                    ' value. Only a stored number comes back.
                    Return CType(Me(Me.tablespGetMissOutMaturedCshHoldingToGenerateMaturity.ExFaceValueColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'ExFaceValue' in table 'spGetMissOutMaturedCshHoldingToGener"& _ 
                            "ateMaturity' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablespGetMissOutMaturedCshHoldingToGenerateMaturity.ExFaceValueColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property ExPreAcq() As Decimal
            Get
                Try 
                    ' ExPreAcq and ExPreAcqSC are separate columns. Reading one never falls back
                    ' to the other when it is DBNull, and each needs its own null test.
                    Return CType(Me(Me.tablespGetMissOutMaturedCshHoldingToGenerateMaturity.ExPreAcqColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'ExPreAcq' in table 'spGetMissOutMaturedCshHoldingToGenerateM"& _ 
                            "aturity' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablespGetMissOutMaturedCshHoldingToGenerateMaturity.ExPreAcqColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property ExPreAcqSC() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tablespGetMissOutMaturedCshHoldingToGenerateMaturity.ExPreAcqSCColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'ExPreAcqSC' in table 'spGetMissOutMaturedCshHoldingToGenerat"& _ 
                            "eMaturity' is DBNull.", e)
                End Try
            End Get
            Set
                ' If a unique constraint on the table covers this column, a clashing value is
                ' rejected with ConstraintException. Outside an explicit edit, this happens during
                ' the assignment, and the row keeps its earlier value.
                Me(Me.tablespGetMissOutMaturedCshHoldingToGenerateMaturity.ExPreAcqSCColumn) = value
            End Set
        End Property
    End Class
    
End Class
End Namespace
