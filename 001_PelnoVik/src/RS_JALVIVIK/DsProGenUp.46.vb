' Gives the rows of the spRptPriceStandee table typed access, so fee, tax, method, flag and date
' cells are read and written as Decimal, String, Integer or Date instead of raw Object. Each
' property goes through the base DataRow indexer with a column object taken from
' tablespRptPriceStandee. That keeps row state, change events and column type checks inside
' System.Data rather than in this class. Getters convert the stored Object with CType and turn the
' InvalidCastException thrown for an empty cell into a StrongTypingException that names the column
' and table. The Is...Null and Set...Null pairs test for or store DBNull directly. DBNull is the
' only way to mark a cell as having no value, because a Decimal, Integer or Date property cannot
' carry one.
Option Strict Off
Option Explicit On

Imports System
Imports System.Data

Namespace RS_JALVIVIK
    
    Partial Public Class DsProGenUp
        Inherits System.Data.DataSet
        
        Partial Public Class spRptPriceStandeeRow
            Inherits System.Data.DataRow
            
            ''' <summary>
            ''' Reads the FXCreditors cell as Decimal. The DebuggerNonUserCode attribute on this and
            ''' every other member here lets the debugger step over these one-line wrappers when
            ''' Just My Code is on. Anything wrong with the value therefore shows up at the caller.
            ''' </summary>
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Property FXCreditors() As Decimal
                Get
                    Try 
                        ' The indexer returns Object, and CType does the conversion at run time. A
                        ' boxed Decimal comes back as is. A DBNull cell cannot become a Decimal,
                        ' so it raises InvalidCastException and control moves to the Catch below.
                        Return CType(Me(Me.tablespRptPriceStandee.FXCreditorsColumn),Decimal)
                    Catch e As System.InvalidCastException
                        ' The original exception is passed as the inner exception, so the real
                        ' cast failure stays visible in logs. Callers only need to catch
                        ' StrongTypingException to handle an empty cell. The message always names
                        ' the column and table, whatever caused the cast to fail.
                        Throw New System.Data.StrongTypingException("The value for column 'FXCreditors' in table 'spRptPriceStandee' is DBNull.", e)
                    End Try
                End Get
                Set
                    ' The indexer checks the value against the column's DataType and raises the
                    ' table's ColumnChanging and ColumnChanged events. If the row is attached and
                    ' Unchanged, it becomes Modified. A Decimal argument always holds a number, so
                    ' this setter can never put DBNull into the cell.
                    Me(Me.tablespRptPriceStandee.FXCreditorsColumn) = value
                End Set
            End Property
            
            ''' <summary>
            ''' Decimal keeps exact base-ten digits, so a stored 0.06 reads back as exactly 0.06,
            ''' with no binary floating-point drift, before it is used in any calculation.
            ''' </summary>
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Property TaxRate() As Decimal
                Get
                    Try 
                        Return CType(Me(Me.tablespRptPriceStandee.TaxRateColumn),Decimal)
                    Catch e As System.InvalidCastException
                        Throw New System.Data.StrongTypingException("The value for column 'TaxRate' in table 'spRptPriceStandee' is DBNull.", e)
                    End Try
                End Get
                Set
                    ' Clearing this cell is not possible through this setter, because a Decimal is
                    ' never empty. To clear it, assign DBNull through the row's indexer.
                    Me(Me.tablespRptPriceStandee.TaxRateColumn) = value
                End Set
            End Property
            
            ''' <summary>
            ''' This column is read as text, not as a number. With Option Strict Off, CType(Object,
            ''' String) uses the Visual Basic runtime conversion, and that conversion also throws
            ''' InvalidCastException on DBNull. So an empty cell gives a StrongTypingException here,
            ''' not Nothing and not an empty string.
            ''' </summary>
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Property MngFeeRate() As String
                Get
                    Try 
                        Return CType(Me(Me.tablespRptPriceStandee.MngFeeRateColumn),String)
                    Catch e As System.InvalidCastException
                        Throw New System.Data.StrongTypingException("The value for column 'MngFeeRate' in table 'spRptPriceStandee' is DBNull.", e)
                    End Try
                End Get
                Set
                    ' The text is stored exactly as given, with no trimming or parsing. If the
                    ' column has a MaxLength, a longer string is rejected by the DataColumn with
                    ' an ArgumentException.
                    Me(Me.tablespRptPriceStandee.MngFeeRateColumn) = value
                End Set
            End Property
            
            ''' <summary>
            ''' The text comes back unchanged. A caller that needs a numeric rate must parse it and
            ''' handle text that does not parse.
            ''' </summary>
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Property TrusteeFeeRate() As String
                Get
                    Try 
                        Return CType(Me(Me.tablespRptPriceStandee.TrusteeFeeRateColumn),String)
                    Catch e As System.InvalidCastException
                        Throw New System.Data.StrongTypingException("The value for column 'TrusteeFeeRate' in table 'spRptPriceStandee' is DBNull.", e)
                    End Try
                End Get
                Set
                    Me(Me.tablespRptPriceStandee.TrusteeFeeRateColumn) = value
                End Set
            End Property
            
            ''' <summary>
            ''' Worked case: a cell holding 1500.25 returns 1500.25D. A cell holding DBNull throws
            ''' StrongTypingException with the message "The value for column 'AuditorFeeAmt' in
            ''' table 'spRptPriceStandee' is DBNull."
            ''' </summary>
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Property AuditorFeeAmt() As Decimal
                Get
                    Try 
                        Return CType(Me(Me.tablespRptPriceStandee.AuditorFeeAmtColumn),Decimal)
                    Catch e As System.InvalidCastException
                        Throw New System.Data.StrongTypingException("The value for column 'AuditorFeeAmt' in table 'spRptPriceStandee' is DBNull.", e)
                    End Try
                End Get
                Set
                    Me(Me.tablespRptPriceStandee.AuditorFeeAmtColumn) = value
                End Set
            End Property
            
            ''' <summary>
            ''' Also a String column, read the same way as MngFeeRate. An empty cell raises
            ''' StrongTypingException rather than returning an empty string.
            ''' </summary>
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Property CustodianFeeRate() As String
                Get
                    Try 
                        Return CType(Me(Me.tablespRptPriceStandee.CustodianFeeRateColumn),String)
                    Catch e As System.InvalidCastException
                        Throw New System.Data.StrongTypingException("The value for column 'CustodianFeeRate' in table 'spRptPriceStandee' is DBNull.", e)
                    End Try
                End Get
                Set
                    Me(Me.tablespRptPriceStandee.CustodianFeeRateColumn) = value
                End Set
            End Property
            
            ''' <summary>
            ''' Returned as stored text. This getter does no number formatting or culture handling,
            ''' so the caller owns any conversion.
            ''' </summary>
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Property BrokerageFeeRate() As String
                Get
                    Try 
                        Return CType(Me(Me.tablespRptPriceStandee.BrokerageFeeRateColumn),String)
                    Catch e As System.InvalidCastException
                        Throw New System.Data.StrongTypingException("The value for column 'BrokerageFeeRate' in table 'spRptPriceStandee' is DBNull.", e)
                    End Try
                End Get
                Set
                    Me(Me.tablespRptPriceStandee.BrokerageFeeRateColumn) = value
                End Set
            End Property
            
            ''' <summary>
            ''' A Decimal amount. The get and set rules are the same as for AuditorFeeAmt, including
            ''' the StrongTypingException for an empty cell.
            ''' </summary>
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Property OtherFeeAmt() As Decimal
                Get
                    Try 
                        Return CType(Me(Me.tablespRptPriceStandee.OtherFeeAmtColumn),Decimal)
                    Catch e As System.InvalidCastException
                        Throw New System.Data.StrongTypingException("The value for column 'OtherFeeAmt' in table 'spRptPriceStandee' is DBNull.", e)
                    End Try
                End Get
                Set
                    Me(Me.tablespRptPriceStandee.OtherFeeAmtColumn) = value
                End Set
            End Property
            
            ''' <summary>
            ''' A Decimal amount. Reading it from an empty cell throws, like the other Decimal
            ''' columns here.
            ''' </summary>
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Property MinTrusteeFeeAmt() As Decimal
                Get
                    Try 
                        Return CType(Me(Me.tablespRptPriceStandee.MinTrusteeFeeAmtColumn),Decimal)
                    Catch e As System.InvalidCastException
                        ' The two string literals are joined at compile time, so the message
                        ' matches the one-line form used elsewhere: "...'MinTrusteeFeeAmt' in
                        ' table 'spRptPriceStandee' is DBNull."
                        Throw New System.Data.StrongTypingException("The value for column 'MinTrusteeFeeAmt' in table 'spRptPriceStandee' is DBNul"& _ 
                                "l.", e)
                    End Try
                End Get
                Set
                    Me(Me.tablespRptPriceStandee.MinTrusteeFeeAmtColumn) = value
                End Set
            End Property
            
            ''' <summary>
            ''' Text value. A DBNull cell fails on read, so code that may meet an empty cell should
            ''' check the row's IsNull first.
            ''' </summary>
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Property BenchmarkIndex() As String
                Get
                    Try 
                        Return CType(Me(Me.tablespRptPriceStandee.BenchmarkIndexColumn),String)
                    Catch e As System.InvalidCastException
                        Throw New System.Data.StrongTypingException("The value for column 'BenchmarkIndex' in table 'spRptPriceStandee' is DBNull.", e)
                    End Try
                End Get
                Set
                    Me(Me.tablespRptPriceStandee.BenchmarkIndexColumn) = value
                End Set
            End Property
            
            ''' <summary>
            ''' Read as Decimal. Because Decimal is exact, a difference such as 0.005 keeps all
            ''' three decimal places when it is read back.
            ''' </summary>
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Property BuySellDiff() As Decimal
                Get
                    Try 
                        Return CType(Me(Me.tablespRptPriceStandee.BuySellDiffColumn),Decimal)
                    Catch e As System.InvalidCastException
                        Throw New System.Data.StrongTypingException("The value for column 'BuySellDiff' in table 'spRptPriceStandee' is DBNull.", e)
                    End Try
                End Get
                Set
                    Me(Me.tablespRptPriceStandee.BuySellDiffColumn) = value
                End Set
            End Property
            
            ''' <summary>
            ''' The method is held as a String. This row class does not check the text against any
            ''' list, so any string the column accepts can be stored.
            ''' </summary>
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Property FeeCalcMethod() As String
                Get
                    Try 
                        Return CType(Me(Me.tablespRptPriceStandee.FeeCalcMethodColumn),String)
                    Catch e As System.InvalidCastException
                        Throw New System.Data.StrongTypingException("The value for column 'FeeCalcMethod' in table 'spRptPriceStandee' is DBNull.", e)
                    End Try
                End Get
                Set
                    Me(Me.tablespRptPriceStandee.FeeCalcMethodColumn) = value
                End Set
            End Property
            
            ''' <summary>
            ''' String column. It is read and written exactly like FeeCalcMethod, including the
            ''' exception on an empty cell.
            ''' </summary>
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Property TaxCalcMethod() As String
                Get
                    Try 
                        Return CType(Me(Me.tablespRptPriceStandee.TaxCalcMethodColumn),String)
                    Catch e As System.InvalidCastException
                        Throw New System.Data.StrongTypingException("The value for column 'TaxCalcMethod' in table 'spRptPriceStandee' is DBNull.", e)
                    End Try
                End Get
                Set
                    Me(Me.tablespRptPriceStandee.TaxCalcMethodColumn) = value
                End Set
            End Property
            
            ''' <summary>
            ''' String column. The getter returns the stored text and throws StrongTypingException
            ''' on DBNull.
            ''' </summary>
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Property RebateMethod() As String
                Get
                    Try 
                        Return CType(Me(Me.tablespRptPriceStandee.RebateMethodColumn),String)
                    Catch e As System.InvalidCastException
                        Throw New System.Data.StrongTypingException("The value for column 'RebateMethod' in table 'spRptPriceStandee' is DBNull.", e)
                    End Try
                End Get
                Set
                    Me(Me.tablespRptPriceStandee.RebateMethodColumn) = value
                End Set
            End Property
            
            ''' <summary>
            ''' String column, read with the same runtime String conversion as the other text
            ''' columns in this class.
            ''' </summary>
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Property UnitCreationMethod() As String
                Get
                    Try 
                        Return CType(Me(Me.tablespRptPriceStandee.UnitCreationMethodColumn),String)
                    Catch e As System.InvalidCastException
                        ' The split literal joins into the usual "...is DBNull." message at
                        ' compile time.
                        Throw New System.Data.StrongTypingException("The value for column 'UnitCreationMethod' in table 'spRptPriceStandee' is DBNu"& _ 
                                "ll.", e)
                    End Try
                End Get
                Set
                    Me(Me.tablespRptPriceStandee.UnitCreationMethodColumn) = value
                End Set
            End Property
            
            ''' <summary>
            ''' Read as Integer. A stored 2 comes back as 2. A DBNull cell cannot convert, so it
            ''' surfaces as StrongTypingException, never as 0. A caller that wants a default must
            ''' test for DBNull first.
            ''' </summary>
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Property UnitCreationSettLag() As Integer
                Get
                    Try 
                        Return CType(Me(Me.tablespRptPriceStandee.UnitCreationSettLagColumn),Integer)
                    Catch e As System.InvalidCastException
                        Throw New System.Data.StrongTypingException("The value for column 'UnitCreationSettLag' in table 'spRptPriceStandee' is DBN"& _ 
                                "ull.", e)
                    End Try
                End Get
                Set
                    ' An Integer argument is boxed and stored. Like the Decimal setters, it cannot
                    ' store DBNull.
                    Me(Me.tablespRptPriceStandee.UnitCreationSettLagColumn) = value
                End Set
            End Property
            
            ''' <summary>
            ''' A String column. Any text the column accepts can be stored, with no check on its
            ''' length or content in this class.
            ''' </summary>
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Property CloseFlag() As String
                Get
                    Try 
                        Return CType(Me(Me.tablespRptPriceStandee.CloseFlagColumn),String)
                    Catch e As System.InvalidCastException
                        Throw New System.Data.StrongTypingException("The value for column 'CloseFlag' in table 'spRptPriceStandee' is DBNull.", e)
                    End Try
                End Get
                Set
                    Me(Me.tablespRptPriceStandee.CloseFlagColumn) = value
                End Set
            End Property
            
            ''' <summary>
            ''' An Integer column. Worked case: a cell holding 4 returns 4, and a DBNull cell throws
            ''' StrongTypingException. The value is returned as stored, and nothing in this class
            ''' applies it to any price.
            ''' </summary>
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Property PubPriceRnding() As Integer
                Get
                    Try 
                        Return CType(Me(Me.tablespRptPriceStandee.PubPriceRndingColumn),Integer)
                    Catch e As System.InvalidCastException
                        Throw New System.Data.StrongTypingException("The value for column 'PubPriceRnding' in table 'spRptPriceStandee' is DBNull.", e)
                    End Try
                End Get
                Set
                    Me(Me.tablespRptPriceStandee.PubPriceRndingColumn) = value
                End Set
            End Property
            
            ''' <summary>
            ''' A Decimal column, read with the same DBNull-to-StrongTypingException handling as
            ''' FXCreditors.
            ''' </summary>
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Property OvrMngFee() As Decimal
                Get
                    Try 
                        Return CType(Me(Me.tablespRptPriceStandee.OvrMngFeeColumn),Decimal)
                    Catch e As System.InvalidCastException
                        Throw New System.Data.StrongTypingException("The value for column 'OvrMngFee' in table 'spRptPriceStandee' is DBNull.", e)
                    End Try
                End Get
                Set
                    Me(Me.tablespRptPriceStandee.OvrMngFeeColumn) = value
                End Set
            End Property
            
            ''' <summary>
            ''' A Decimal column. Its read and write rules are the same as for OvrMngFee.
            ''' </summary>
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Property OvrMngRebate() As Decimal
                Get
                    Try 
                        Return CType(Me(Me.tablespRptPriceStandee.OvrMngRebateColumn),Decimal)
                    Catch e As System.InvalidCastException
                        Throw New System.Data.StrongTypingException("The value for column 'OvrMngRebate' in table 'spRptPriceStandee' is DBNull.", e)
                    End Try
                End Get
                Set
                    Me(Me.tablespRptPriceStandee.OvrMngRebateColumn) = value
                End Set
            End Property
            
            ''' <summary>
            ''' A Decimal column. Reading an empty cell throws StrongTypingException.
            ''' </summary>
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Property OvrTrusteeFee() As Decimal
                Get
                    Try 
                        Return CType(Me(Me.tablespRptPriceStandee.OvrTrusteeFeeColumn),Decimal)
                    Catch e As System.InvalidCastException
                        Throw New System.Data.StrongTypingException("The value for column 'OvrTrusteeFee' in table 'spRptPriceStandee' is DBNull.", e)
                    End Try
                End Get
                Set
                    Me(Me.tablespRptPriceStandee.OvrTrusteeFeeColumn) = value
                End Set
            End Property
            
            ''' <summary>
            ''' A Decimal column. Its getter and setter follow the same pattern as the other Ovr
            ''' columns.
            ''' </summary>
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Property OvrCustodianFee() As Decimal
                Get
                    Try 
                        Return CType(Me(Me.tablespRptPriceStandee.OvrCustodianFeeColumn),Decimal)
                    Catch e As System.InvalidCastException
                        ' Joining the literal with an empty string leaves the message unchanged;
                        ' it still ends with "is DBNull.".
                        Throw New System.Data.StrongTypingException("The value for column 'OvrCustodianFee' in table 'spRptPriceStandee' is DBNull."& _ 
                                "", e)
                    End Try
                End Get
                Set
                    Me(Me.tablespRptPriceStandee.OvrCustodianFeeColumn) = value
                End Set
            End Property
            
            ''' <summary>
            ''' A Decimal column. Like every typed getter here, it throws rather than returning a
            ''' default when the cell is empty.
            ''' </summary>
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Property OvrTaxIncToday() As Decimal
                Get
                    Try 
                        Return CType(Me(Me.tablespRptPriceStandee.OvrTaxIncTodayColumn),Decimal)
                    Catch e As System.InvalidCastException
                        Throw New System.Data.StrongTypingException("The value for column 'OvrTaxIncToday' in table 'spRptPriceStandee' is DBNull.", e)
                    End Try
                End Get
                Set
                    Me(Me.tablespRptPriceStandee.OvrTaxIncTodayColumn) = value
                End Set
            End Property
            
            ''' <summary>
            ''' A Decimal column, handled the same way as OvrTaxIncToday.
            ''' </summary>
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Property OvrTaxDefToday() As Decimal
                Get
                    Try 
                        Return CType(Me(Me.tablespRptPriceStandee.OvrTaxDefTodayColumn),Decimal)
                    Catch e As System.InvalidCastException
                        Throw New System.Data.StrongTypingException("The value for column 'OvrTaxDefToday' in table 'spRptPriceStandee' is DBNull.", e)
                    End Try
                End Get
                Set
                    Me(Me.tablespRptPriceStandee.OvrTaxDefTodayColumn) = value
                End Set
            End Property
            
            ''' <summary>
            ''' String column. The getter returns the text unchanged.
            ''' </summary>
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Property DistriStatus() As String
                Get
                    Try 
                        Return CType(Me(Me.tablespRptPriceStandee.DistriStatusColumn),String)
                    Catch e As System.InvalidCastException
                        Throw New System.Data.StrongTypingException("The value for column 'DistriStatus' in table 'spRptPriceStandee' is DBNull.", e)
                    End Try
                End Get
                Set
                    Me(Me.tablespRptPriceStandee.DistriStatusColumn) = value
                End Set
            End Property
            
            ''' <summary>
            ''' Read as Date, which is System.DateTime. Any time-of-day part stored in the cell
            ''' comes back with it. A DBNull cell throws StrongTypingException, so the caller never
            ''' sees a placeholder date such as Date.MinValue.
            ''' </summary>
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Property Cycle2Date() As Date
                Get
                    Try 
                        Return CType(Me(Me.tablespRptPriceStandee.Cycle2DateColumn),Date)
                    Catch e As System.InvalidCastException
                        Throw New System.Data.StrongTypingException("The value for column 'Cycle2Date' in table 'spRptPriceStandee' is DBNull.", e)
                    End Try
                End Get
                Set
                    ' The Date is stored as given. This setter has no way to store "no date"; that
                    ' needs DBNull written through the indexer.
                    Me(Me.tablespRptPriceStandee.Cycle2DateColumn) = value
                End Set
            End Property
            
            ''' <summary>
            ''' A String column. An empty cell throws on read, the same as the other text columns.
            ''' </summary>
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Property FundServiceChg1() As String
                Get
                    Try 
                        Return CType(Me(Me.tablespRptPriceStandee.FundServiceChg1Column),String)
                    Catch e As System.InvalidCastException
                        Throw New System.Data.StrongTypingException("The value for column 'FundServiceChg1' in table 'spRptPriceStandee' is DBNull.", e)
                    End Try
                End Get
                Set
                    Me(Me.tablespRptPriceStandee.FundServiceChg1Column) = value
                End Set
            End Property
            
            ''' <summary>
            ''' Also read as text. Its get and set rules match those of MngFeeRate.
            ''' </summary>
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Property MngFeeRateC() As String
                Get
                    Try 
                        Return CType(Me(Me.tablespRptPriceStandee.MngFeeRateCColumn),String)
                    Catch e As System.InvalidCastException
                        Throw New System.Data.StrongTypingException("The value for column 'MngFeeRateC' in table 'spRptPriceStandee' is DBNull.", e)
                    End Try
                End Get
                Set
                    Me(Me.tablespRptPriceStandee.MngFeeRateCColumn) = value
                End Set
            End Property
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Function IsqFundCodeNull() As Boolean
                ' DataRow.IsNull returns True only when the cell holds DBNull. An empty string or
                ' a zero is not null. Calling this before reading lets a caller branch without
                ' catching an exception.
                Return Me.IsNull(Me.tablespRptPriceStandee.qFundCodeColumn)
            End Function
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Sub SetqFundCodeNull()
                ' Convert.DBNull is the same object as DBNull.Value. Writing it goes through the
                ' indexer, so change events and row-state updates happen as they do for any other
                ' write. A column that disallows DBNull rejects the write with
                ' NoNullAllowedException.
                Me(Me.tablespRptPriceStandee.qFundCodeColumn) = System.Convert.DBNull
            End Sub
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Function IsFundCategoryNull() As Boolean
                ' Returns True when the FundCategory cell holds DBNull. Use it as a guard before
                ' reading that column.
                Return Me.IsNull(Me.tablespRptPriceStandee.FundCategoryColumn)
            End Function
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Sub SetFundCategoryNull()
                ' Stores DBNull in FundCategory. After this, IsFundCategoryNull returns True until
                ' a value is written again.
                Me(Me.tablespRptPriceStandee.FundCategoryColumn) = System.Convert.DBNull
            End Sub
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Function IsIcssGroupNull() As Boolean
                ' Tests the IcssGroup cell for DBNull through the base IsNull.
                Return Me.IsNull(Me.tablespRptPriceStandee.IcssGroupColumn)
            End Function
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Sub SetIcssGroupNull()
                ' Marks IcssGroup as empty by writing DBNull through the indexer.
                Me(Me.tablespRptPriceStandee.IcssGroupColumn) = System.Convert.DBNull
            End Sub
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Function IsInternalNull() As Boolean
                ' True when the Internal cell holds DBNull. A cell that holds a value, even a
                ' False-like one, returns False here.
                Return Me.IsNull(Me.tablespRptPriceStandee.InternalColumn)
            End Function
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Sub SetInternalNull()
                ' Clears the Internal cell to DBNull, which is distinct from writing a default
                ' value.
                Me(Me.tablespRptPriceStandee.InternalColumn) = System.Convert.DBNull
            End Sub
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Function IsLipperCodeNull() As Boolean
                ' Checks this column's cell for DBNull before it is read.
                Return Me.IsNull(Me.tablespRptPriceStandee.LipperCodeColumn)
            End Function
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Sub SetLipperCodeNull()
                ' Writes DBNull to the same column. The matching Is...Null check then returns
                ' True.
                Me(Me.tablespRptPriceStandee.LipperCodeColumn) = System.Convert.DBNull
            End Sub
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Function IsPurposeNull() As Boolean
                ' Returns True only for a DBNull Purpose cell.
                Return Me.IsNull(Me.tablespRptPriceStandee.PurposeColumn)
            End Function
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Sub SetPurposeNull()
                ' Sets Purpose to DBNull. A column that forbids nulls raises
                ' NoNullAllowedException instead of storing it.
                Me(Me.tablespRptPriceStandee.PurposeColumn) = System.Convert.DBNull
            End Sub
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Function IsValuationFundGrpNull() As Boolean
                ' Tests ValuationFundGrp for DBNull.
                Return Me.IsNull(Me.tablespRptPriceStandee.ValuationFundGrpColumn)
            End Function
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Sub SetValuationFundGrpNull()
                ' Clears ValuationFundGrp to DBNull through the indexer, which raises the same
                ' change events as any other write.
                Me(Me.tablespRptPriceStandee.ValuationFundGrpColumn) = System.Convert.DBNull
            End Sub
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Function IsClientTypeNull() As Boolean
                ' True when ClientType holds DBNull.
                Return Me.IsNull(Me.tablespRptPriceStandee.ClientTypeColumn)
            End Function
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Sub SetClientTypeNull()
                ' Stores DBNull in ClientType. The row's state then follows the usual DataRow
                ' rules for an edit.
                Me(Me.tablespRptPriceStandee.ClientTypeColumn) = System.Convert.DBNull
            End Sub
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Function IsClientRegionNull() As Boolean
                ' True when ClientRegion holds DBNull.
                Return Me.IsNull(Me.tablespRptPriceStandee.ClientRegionColumn)
            End Function
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Sub SetClientRegionNull()
                ' Clears ClientRegion to DBNull.
                Me(Me.tablespRptPriceStandee.ClientRegionColumn) = System.Convert.DBNull
            End Sub
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Function IsFundServiceChgNull() As Boolean
                ' Tests FundServiceChg for DBNull. This is a separate column from FundServiceChg1,
                ' which has a typed property of its own.
                Return Me.IsNull(Me.tablespRptPriceStandee.FundServiceChgColumn)
            End Function
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Sub SetFundServiceChgNull()
                ' Stores DBNull in FundServiceChg. FundServiceChg1 is left unchanged.
                Me(Me.tablespRptPriceStandee.FundServiceChgColumn) = System.Convert.DBNull
            End Sub
            
        End Class
        
    End Class
    
End Namespace
