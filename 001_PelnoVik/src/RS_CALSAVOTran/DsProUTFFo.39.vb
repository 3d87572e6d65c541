' Gives typed read and write access to the columns of one spUTFMatchingProcess row in the
' DsProUTFFo dataset. Each property passes the row's column objects, taken from the
' tablespUTFMatchingProcess field, to the DataRow indexer and converts the Object it gets back to
' a fixed .NET type: Decimal for amounts, Double for rates and price, Integer for split and
' rounding, String for names and codes. In most getters a failed conversion is caught and rethrown
' as a StrongTypingException that names the column. The paired IsXNull and SetXNull methods test
' for and store DBNull, so a caller should check IsXNull before reading a column that may be
' empty. With Option Strict Off, each CType on the indexer's Object result becomes a late-bound
' runtime conversion instead of a compile-time check.
Option Strict Off
Option Explicit On

Imports System
Imports System.Data
Imports System.Diagnostics
Imports System.Xml.Serialization

Namespace RS_CALSAVOTran
    
    Partial Public Class DsProUTFFo
        Inherits Global.System.Data.DataSet
        
        Partial Public Class spUTFMatchingProcessRow
            Inherits Global.System.Data.DataRow
            
            ''' <summary>
            ''' NetProceed is read as a Decimal, and a Decimal cannot hold DBNull. When the cell may
            ''' be empty, check IsNetProceedNull first. The setter stores through the DataRow
            ''' indexer, which checks the value against the column type and marks an unchanged row
            ''' as modified.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Property NetProceed() As Decimal
                Get
                    ' Only InvalidCastException is caught. Any other exception raised while
                    ' reading the cell reaches the caller unchanged.
                    Try 
                        ' The indexer returns Object and CType converts it to Decimal. A cell
                        ' holding 1250.75 returns 1250.75. A cell holding DBNull.Value fails the
                        ' conversion and control moves to the Catch.
                        Return CType(Me(Me.tablespUTFMatchingProcess.NetProceedColumn),Decimal)
                    Catch e As Global.System.InvalidCastException
                        ' The original cast exception is kept as the inner exception. Callers can
                        ' catch the single StrongTypingException type for every column of this
                        ' table and still see the underlying cause.
                        Throw New Global.System.Data.StrongTypingException("The value for column 'NetProceed' in table 'spUTFMatchingProcess' is DBNull.", e)
                    End Try
                End Get
                Set
                    ' The value is boxed on assignment. To empty the cell, call SetNetProceedNull,
                    ' because no Decimal value stands for DBNull.
                    Me(Me.tablespUTFMatchingProcess.NetProceedColumn) = value
                End Set
            End Property
            
            ''' <summary>
            ''' NetInvAmt follows the same contract as NetProceed. It is a Decimal view of one
            ''' column, and IsNetInvAmtNull and SetNetInvAmtNull cover the empty case.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Property NetInvAmt() As Decimal
                Get
                    Try 
                        ' The column object comes from the owning table field, not from a column
                        ' name. No string lookup happens on each read.
                        Return CType(Me(Me.tablespUTFMatchingProcess.NetInvAmtColumn),Decimal)
                    Catch e As Global.System.InvalidCastException
                        ' The column name in the message is fixed text. It stays correct only
                        ' while the property keeps reading NetInvAmtColumn.
                        Throw New Global.System.Data.StrongTypingException("The value for column 'NetInvAmt' in table 'spUTFMatchingProcess' is DBNull.", e)
                    End Try
                End Get
                Set
                    ' Assigning through the indexer fires the table's column-changing and
                    ' column-changed events before the stored value changes.
                    Me(Me.tablespUTFMatchingProcess.NetInvAmtColumn) = value
                End Set
            End Property
            
            ''' <summary>
            ''' UpfrontRate is a Double, unlike the Decimal amounts around it. In VB, multiplying a
            ''' Decimal by a Double gives a Double, so 10000D * 0.05 produces the Double 500.
            ''' Convert the result back with CDec wherever a Decimal amount is expected.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Property UpfrontRate() As Double
                Get
                    Try 
                        ' CType converts to Double here. A DBNull cell takes the Catch path just
                        ' as the Decimal getters do.
                        Return CType(Me(Me.tablespUTFMatchingProcess.UpfrontRateColumn),Double)
                    Catch e As Global.System.InvalidCastException
                        ' The message is raised for any InvalidCastException on this column, not
                        ' only one caused by DBNull. Keep that in mind when reading logs.
                        Throw New Global.System.Data.StrongTypingException("The value for column 'UpfrontRate' in table 'spUTFMatchingProcess' is DBNull.", e)
                    End Try
                End Get
                Set
                    ' A Double such as 0.05 is stored as given. The dataset applies no rounding or
                    ' range check in this setter.
                    Me(Me.tablespUTFMatchingProcess.UpfrontRateColumn) = value
                End Set
            End Property
            
            ''' <summary>
            ''' UpfrontCharge is a Decimal amount. Check IsUpfrontChargeNull before reading it if
            ''' the row may lack the charge.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Property UpfrontCharge() As Decimal
                Get
                    Try 
                        ' The conversion reads the current version of the cell. A value assigned
                        ' earlier through the setter is returned even before AcceptChanges is
                        ' called.
                        Return CType(Me(Me.tablespUTFMatchingProcess.UpfrontChargeColumn),Decimal)
                    Catch e As Global.System.InvalidCastException
                        ' Wrapping the exception leaves the cell untouched. The row stays readable
                        ' through the other properties after this throws.
                        Throw New Global.System.Data.StrongTypingException("The value for column 'UpfrontCharge' in table 'spUTFMatchingProcess' is DBNull.",e)
                    End Try
                End Get
                Set
                    ' Setting this does not recalculate any other column. A caller that derives
                    ' the net amounts from the upfront figures has to update them as well.
                    Me(Me.tablespUTFMatchingProcess.UpfrontChargeColumn) = value
                End Set
            End Property
            
            ''' <summary>
            ''' UpfrontRebate has the same Decimal read, wrap and write pattern. IsUpfrontRebateNull
            ''' and SetUpfrontRebateNull handle the empty cell.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Property UpfrontRebate() As Decimal
                Get
                    Try 
                        ' A stored rebate of 12.50 comes back as 12.50. A DBNull cell leads to the
                        ' StrongTypingException below.
                        Return CType(Me(Me.tablespUTFMatchingProcess.UpfrontRebateColumn),Decimal)
                    Catch e As Global.System.InvalidCastException
                        Throw New Global.System.Data.StrongTypingException("The value for column 'UpfrontRebate' in table 'spUTFMatchingProcess' is DBNull.",e)
                    End Try
                End Get
                Set
                    ' Assigning 0 stores a real zero, which differs from DBNull.
                    ' IsUpfrontRebateNull then returns False.
                    Me(Me.tablespUTFMatchingProcess.UpfrontRebateColumn) = value
                End Set
            End Property
            
            ''' <summary>
            ''' BankCharges is a Decimal column with the same null handling, through
            ''' IsBankChargesNull and SetBankChargesNull.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Property BankCharges() As Decimal
                Get
                    Try 
                        ' The cast happens on every read and nothing is cached. Repeated reads
                        ' inside a loop always reflect the current cell value.
                        Return CType(Me(Me.tablespUTFMatchingProcess.BankChargesColumn),Decimal)
                    Catch e As Global.System.InvalidCastException
                        Throw New Global.System.Data.StrongTypingException("The value for column 'BankCharges' in table 'spUTFMatchingProcess' is DBNull.", e)
                    End Try
                End Get
                Set
                    ' The indexer rejects a value it cannot convert to the column's type with an
                    ' exception. Through this property the value is always a Decimal, so that case
                    ' cannot arise here.
                    Me(Me.tablespUTFMatchingProcess.BankChargesColumn) = value
                End Set
            End Property
            
            ''' <summary>
            ''' GSTAmount is held as its own Decimal column. The property reads only what is stored
            ''' and derives nothing from the other amounts.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Property GSTAmount() As Decimal
                Get
                    Try 
                        ' An empty cell leads to the wrapped exception. Use IsGSTAmountNull to
                        ' tell "no GST recorded" apart from a stored zero.
                        Return CType(Me(Me.tablespUTFMatchingProcess.GSTAmountColumn),Decimal)
                    Catch e As Global.System.InvalidCastException
                        Throw New Global.System.Data.StrongTypingException("The value for column 'GSTAmount' in table 'spUTFMatchingProcess' is DBNull.", e)
                    End Try
                End Get
                Set
                    ' To clear the stored GST, call SetGSTAmountNull. Assigning 0 keeps a non-null
                    ' zero in the cell.
                    Me(Me.tablespUTFMatchingProcess.GSTAmountColumn) = value
                End Set
            End Property
            
            ''' <summary>
            ''' CpgUpFrAmt is a Decimal column. IsCpgUpFrAmtNull and SetCpgUpFrAmtNull, at the end
            ''' of this class, cover the empty case.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Property CpgUpFrAmt() As Decimal
                Get
                    Try 
                        ' The conversion fails only on a value that cannot become a Decimal.
                        ' DBNull is the case the message below assumes.
                        Return CType(Me(Me.tablespUTFMatchingProcess.CpgUpFrAmtColumn),Decimal)
                    Catch e As Global.System.InvalidCastException
                        Throw New Global.System.Data.StrongTypingException("The value for column 'CpgUpFrAmt' in table 'spUTFMatchingProcess' is DBNull.", e)
                    End Try
                End Get
                Set
                    ' Assigning a value clears the null state. After this, IsCpgUpFrAmtNull
                    ' returns False.
                    Me(Me.tablespUTFMatchingProcess.CpgUpFrAmtColumn) = value
                End Set
            End Property
            
            ''' <summary>
            ''' BaseCommAmt is a Decimal amount, and BaseCommRate below is a Double. Combining them
            ''' in VB gives a Double result.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Property BaseCommAmt() As Decimal
                Get
                    Try 
                        ' A DBNull cell is reported through the Catch rather than being read as
                        ' zero.
                        Return CType(Me(Me.tablespUTFMatchingProcess.BaseCommAmtColumn),Decimal)
                    Catch e As Global.System.InvalidCastException
                        Throw New Global.System.Data.StrongTypingException("The value for column 'BaseCommAmt' in table 'spUTFMatchingProcess' is DBNull.", e)
                    End Try
                End Get
                Set
                    ' The value is written as a boxed Decimal and the column's change events fire.
                    Me(Me.tablespUTFMatchingProcess.BaseCommAmtColumn) = value
                End Set
            End Property
            
            ''' <summary>
            ''' BaseCommRate is a Double. A value such as 0.015 may not have an exact binary form,
            ''' so compare it with a tolerance rather than with =.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Property BaseCommRate() As Double
                Get
                    Try 
                        ' Converting to Double keeps the stored binary value exactly as the column
                        ' holds it.
                        Return CType(Me(Me.tablespUTFMatchingProcess.BaseCommRateColumn),Double)
                    Catch e As Global.System.InvalidCastException
                        Throw New Global.System.Data.StrongTypingException("The value for column 'BaseCommRate' in table 'spUTFMatchingProcess' is DBNull.", e)
                    End Try
                End Get
                Set
                    ' The Double is stored as given, with no scaling. A rate entered as a
                    ' percentage, such as 1.5, is not turned into 0.015 here.
                    Me(Me.tablespUTFMatchingProcess.BaseCommRateColumn) = value
                End Set
            End Property
            
            ''' <summary>
            ''' CommAdj is a Decimal adjustment that may be negative. The type itself imposes no
            ''' sign rule.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Property CommAdj() As Decimal
                Get
                    Try 
                        ' A negative stored value such as -20.00 is returned unchanged. Only a
                        ' failed conversion goes to the Catch.
                        Return CType(Me(Me.tablespUTFMatchingProcess.CommAdjColumn),Decimal)
                    Catch e As Global.System.InvalidCastException
                        Throw New Global.System.Data.StrongTypingException("The value for column 'CommAdj' in table 'spUTFMatchingProcess' is DBNull.", e)
                    End Try
                End Get
                Set
                    ' Writing the adjustment does not touch BaseCommAmt or CpgCommAmt. Any totals
                    ' that depend on it have to be updated separately.
                    Me(Me.tablespUTFMatchingProcess.CommAdjColumn) = value
                End Set
            End Property
            
            ''' <summary>
            ''' CpgCommAmt is a Decimal amount with the same wrapped-exception behaviour for an
            ''' empty cell.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Property CpgCommAmt() As Decimal
                Get
                    Try 
                        ' The column object used here comes from the same owning table as every
                        ' other accessor, so all reads refer to one schema.
                        Return CType(Me(Me.tablespUTFMatchingProcess.CpgCommAmtColumn),Decimal)
                    Catch e As Global.System.InvalidCastException
                        Throw New Global.System.Data.StrongTypingException("The value for column 'CpgCommAmt' in table 'spUTFMatchingProcess' is DBNull.", e)
                    End Try
                End Get
                Set
                    ' The setter raises no exception of its own. Column constraints and events
                    ' apply through the indexer.
                    Me(Me.tablespUTFMatchingProcess.CpgCommAmtColumn) = value
                End Set
            End Property
            
            ''' <summary>
            ''' TranPrice is a Double, so a price stored as 1.2345 is kept only to Double precision.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Property TranPrice() As Double
                Get
                    Try 
                        ' A DBNull price raises the wrapped exception rather than returning 0.
                        Return CType(Me(Me.tablespUTFMatchingProcess.TranPriceColumn),Double)
                    Catch e As Global.System.InvalidCastException
                        Throw New Global.System.Data.StrongTypingException("The value for column 'TranPrice' in table 'spUTFMatchingProcess' is DBNull.", e)
                    End Try
                End Get
                Set
                    ' The value is assigned as a boxed Double. No conversion to Decimal happens on
                    ' write.
                    Me(Me.tablespUTFMatchingProcess.TranPriceColumn) = value
                End Set
            End Property
            
            ''' <summary>
            ''' FundName has no Try block. If the cell holds DBNull, the error from the string
            ''' conversion reaches the caller directly instead of a StrongTypingException.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Property FundName() As String
                Get
                    ' CType to String performs a late-bound conversion of the Object returned by
                    ' the indexer.
                    Return CType(Me(Me.tablespUTFMatchingProcess.FundNameColumn),String)
                End Get
                Set
                    ' Assigning Nothing through the indexer goes to the DataRow's own null
                    ' handling. This property adds no check.
                    Me(Me.tablespUTFMatchingProcess.FundNameColumn) = value
                End Set
            End Property
            
            ''' <summary>
            ''' StockName shares FundName's behaviour: a string column read with no wrapping of
            ''' conversion errors.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Property StockName() As String
                Get
                    ' The same unwrapped late-bound string conversion as FundName applies here.
                    Return CType(Me(Me.tablespUTFMatchingProcess.StockNameColumn),String)
                End Get
                Set
                    ' No trimming or length check is done here. The stored text is exactly the
                    ' assigned string.
                    Me(Me.tablespUTFMatchingProcess.StockNameColumn) = value
                End Set
            End Property
            
            ''' <summary>
            ''' ServiceFee is a Decimal column read and written with the same wrapped-exception
            ''' pattern as the other amounts.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Property ServiceFee() As Decimal
                Get
                    Try 
                        ' A fee stored as 5.00 returns 5.00. An empty cell goes to the Catch.
                        Return CType(Me(Me.tablespUTFMatchingProcess.ServiceFeeColumn),Decimal)
                    Catch e As Global.System.InvalidCastException
                        Throw New Global.System.Data.StrongTypingException("The value for column 'ServiceFee' in table 'spUTFMatchingProcess' is DBNull.", e)
                    End Try
                End Get
                Set
                    ' The boxed Decimal is assigned and the row is marked modified if it was
                    ' unchanged.
                    Me(Me.tablespUTFMatchingProcess.ServiceFeeColumn) = value
                End Set
            End Property
            
            ''' <summary>
            ''' PRSSplit is an Integer. Its read converts the cell to a whole number rather than to
            ''' a money amount.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Property PRSSplit() As Integer
                Get
                    Try 
                        ' CType to Integer converts the cell. A DBNull cell fails here and is
                        ' rethrown with the column named.
                        Return CType(Me(Me.tablespUTFMatchingProcess.PRSSplitColumn),Integer)
                    Catch e As Global.System.InvalidCastException
                        Throw New Global.System.Data.StrongTypingException("The value for column 'PRSSplit' in table 'spUTFMatchingProcess' is DBNull.", e)
                    End Try
                End Get
                Set
                    ' The Integer is stored as given, with no range check in this setter.
                    Me(Me.tablespUTFMatchingProcess.PRSSplitColumn) = value
                End Set
            End Property
            
            ''' <summary>
            ''' PRSOriUTFID is a String like FundName, but its getter is wrapped in a Try.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Property PRSOriUTFID() As String
                Get
                    Try 
                        ' Because of the Try, a DBNull here surfaces as a StrongTypingException,
                        ' while FundName and StockName raise the raw conversion error.
                        Return CType(Me(Me.tablespUTFMatchingProcess.PRSOriUTFIDColumn),String)
                    Catch e As Global.System.InvalidCastException
                        Throw New Global.System.Data.StrongTypingException("The value for column 'PRSOriUTFID' in table 'spUTFMatchingProcess' is DBNull.", e)
                    End Try
                End Get
                Set
                    ' The assigned string replaces the stored identifier without any lookup
                    ' against other rows.
                    Me(Me.tablespUTFMatchingProcess.PRSOriUTFIDColumn) = value
                End Set
            End Property
            
            ''' <summary>
            ''' PRSAccType is a wrapped String accessor, so an empty cell produces the named
            ''' StrongTypingException.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Property PRSAccType() As String
                Get
                    Try 
                        ' The read is a plain conversion. The string's value is not interpreted
                        ' here.
                        Return CType(Me(Me.tablespUTFMatchingProcess.PRSAccTypeColumn),String)
                    Catch e As Global.System.InvalidCastException
                        Throw New Global.System.Data.StrongTypingException("The value for column 'PRSAccType' in table 'spUTFMatchingProcess' is DBNull.", e)
                    End Try
                End Get
                Set
                    ' Assigning a value overwrites the cell and raises the table's column-change
                    ' events.
                    Me(Me.tablespUTFMatchingProcess.PRSAccTypeColumn) = value
                End Set
            End Property
            
            ''' <summary>
            ''' SettleCurrency is a String with the wrapped-exception getter. The code checks
            ''' nothing about its format.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Property SettleCurrency() As String
                Get
                    Try 
                        ' The cell text is returned as stored, so case and spacing are preserved.
                        Return CType(Me(Me.tablespUTFMatchingProcess.SettleCurrencyColumn),String)
                    Catch e As Global.System.InvalidCastException
                        Throw New Global.System.Data.StrongTypingException("The value for column 'SettleCurrency' in table 'spUTFMatchingProcess' is DBNull.",e)
                    End Try
                End Get
                Set
                    ' No check of length or of the currency code happens before the assignment.
                    Me(Me.tablespUTFMatchingProcess.SettleCurrencyColumn) = value
                End Set
            End Property
            
            ''' <summary>
            ''' UnitRounding is an Integer whose meaning is set by the code that reads it. The row
            ''' stores the number only.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Property UnitRounding() As Integer
                Get
                    Try 
                        ' An Integer cell such as 4 returns 4. DBNull goes to the Catch below.
                        Return CType(Me(Me.tablespUTFMatchingProcess.UnitRoundingColumn),Integer)
                    Catch e As Global.System.InvalidCastException
                        Throw New Global.System.Data.StrongTypingException("The value for column 'UnitRounding' in table 'spUTFMatchingProcess' is DBNull.", e)
                    End Try
                End Get
                Set
                    ' Negative or large Integers are stored unchanged.
                    Me(Me.tablespUTFMatchingProcess.UnitRoundingColumn) = value
                End Set
            End Property
            
            ''' <summary>
            ''' qCampaignCode is a String with the wrapped getter, unlike FundName and StockName.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Property qCampaignCode() As String
                Get
                    Try 
                        ' The Object returned by the indexer is converted late-bound to String.
                        Return CType(Me(Me.tablespUTFMatchingProcess.qCampaignCodeColumn),String)
                    Catch e As Global.System.InvalidCastException
                        Throw New Global.System.Data.StrongTypingException("The value for column 'qCampaignCode' in table 'spUTFMatchingProcess' is DBNull.", e)
                    End Try
                End Get
                Set
                    ' Assigning updates the cell and marks the row modified.
                    Me(Me.tablespUTFMatchingProcess.qCampaignCodeColumn) = value
                End Set
            End Property
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Function IsqFundCodeNull() As Boolean
                ' DataRow.IsNull returns True only when the cell holds DBNull. An empty string in
                ' qFundCode returns False.
                Return Me.IsNull(Me.tablespUTFMatchingProcess.qFundCodeColumn)
            End Function
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Sub SetqFundCodeNull()
                ' Convert.DBNull is the same object as DBNull.Value. Writing it through the
                ' indexer applies the same change tracking as a normal assignment, and
                ' IsqFundCodeNull then returns True.
                Me(Me.tablespUTFMatchingProcess.qFundCodeColumn) = Global.System.Convert.DBNull
            End Sub
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Function IsTradeDateNull() As Boolean
                ' Call this before reading the trade date, since a DBNull cell cannot be converted
                ' to a date.
                Return Me.IsNull(Me.tablespUTFMatchingProcess.TradeDateColumn)
            End Function
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Sub SetTradeDateNull()
                ' Storing DBNull makes the trade date empty. IsTradeDateNull returns True until a
                ' new value is assigned.
                Me(Me.tablespUTFMatchingProcess.TradeDateColumn) = Global.System.Convert.DBNull
            End Sub
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Function IsValueDateNull() As Boolean
                ' Returns True for a DBNull value date, so a caller can skip or default it before
                ' converting.
                Return Me.IsNull(Me.tablespUTFMatchingProcess.ValueDateColumn)
            End Function
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Sub SetValueDateNull()
                ' Clears the value date through the indexer, so the row's change tracking records
                ' the edit.
                Me(Me.tablespUTFMatchingProcess.ValueDateColumn) = Global.System.Convert.DBNull
            End Sub
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Function IsSettleDateNull() As Boolean
                ' This is the only test here for an empty settle date. A DBNull settle date
                ' returns True.
                Return Me.IsNull(Me.tablespUTFMatchingProcess.SettleDateColumn)
            End Function
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Sub SetSettleDateNull()
                ' After this call, IsSettleDateNull returns True until a value is written again.
                Me(Me.tablespUTFMatchingProcess.SettleDateColumn) = Global.System.Convert.DBNull
            End Sub
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Function IsqCPCodeNull() As Boolean
                ' Returns True when qCPCode holds DBNull. An empty string returns False.
                Return Me.IsNull(Me.tablespUTFMatchingProcess.qCPCodeColumn)
            End Function
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Sub SetqCPCodeNull()
                ' Writes DBNull to qCPCode through the row indexer, using the same column object
                ' that IsqCPCodeNull tests.
                Me(Me.tablespUTFMatchingProcess.qCPCodeColumn) = Global.System.Convert.DBNull
            End Sub
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Function IsqAgentCodeNull() As Boolean
                ' This check depends only on the cell being DBNull. Text content, including
                ' whitespace, returns False.
                Return Me.IsNull(Me.tablespUTFMatchingProcess.qAgentCodeColumn)
            End Function
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Sub SetqAgentCodeNull()
                ' Empties qAgentCode. A later IsqAgentCodeNull call returns True.
                Me(Me.tablespUTFMatchingProcess.qAgentCodeColumn) = Global.System.Convert.DBNull
            End Sub
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Function IsqTrnCodeNull() As Boolean
                ' Returns True when the transaction code cell holds DBNull.
                Return Me.IsNull(Me.tablespUTFMatchingProcess.qTrnCodeColumn)
            End Function
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Sub SetqTrnCodeNull()
                ' Stores DBNull in qTrnCode, which raises the table's column-change events like
                ' any other assignment.
                Me(Me.tablespUTFMatchingProcess.qTrnCodeColumn) = Global.System.Convert.DBNull
            End Sub
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Function IsqStockCodeNull() As Boolean
                ' Returns True for DBNull in qStockCode. This column is separate from the
                ' StockName text column.
                Return Me.IsNull(Me.tablespUTFMatchingProcess.qStockCodeColumn)
            End Function
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Sub SetqStockCodeNull()
                ' Clears qStockCode only. StockName keeps its value.
                Me(Me.tablespUTFMatchingProcess.qStockCodeColumn) = Global.System.Convert.DBNull
            End Sub
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Function IsTranUnitNull() As Boolean
                ' Tests TranUnit for DBNull, which lets a caller tell "no units" apart from a
                ' stored zero.
                Return Me.IsNull(Me.tablespUTFMatchingProcess.TranUnitColumn)
            End Function
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Sub SetTranUnitNull()
                ' Writes DBNull to TranUnit, so IsTranUnitNull then returns True.
                Me(Me.tablespUTFMatchingProcess.TranUnitColumn) = Global.System.Convert.DBNull
            End Sub
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Function IsGrossProceedNull() As Boolean
                ' Returns True when GrossProceed holds DBNull. It reads only GrossProceed's own
                ' cell.
                Return Me.IsNull(Me.tablespUTFMatchingProcess.GrossProceedColumn)
            End Function
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Sub SetGrossProceedNull()
                ' Clears GrossProceed. NetProceed is not touched.
                Me(Me.tablespUTFMatchingProcess.GrossProceedColumn) = Global.System.Convert.DBNull
            End Sub
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Function IsNetProceedNull() As Boolean
                ' Check this before reading NetProceed. When it returns True, that getter throws
                ' StrongTypingException.
                Return Me.IsNull(Me.tablespUTFMatchingProcess.NetProceedColumn)
            End Function
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Sub SetNetProceedNull()
                ' After this call, reading NetProceed throws, because the Decimal conversion of
                ' DBNull fails and is wrapped.
                Me(Me.tablespUTFMatchingProcess.NetProceedColumn) = Global.System.Convert.DBNull
            End Sub
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Function IsNetInvAmtNull() As Boolean
                ' Returns True exactly when reading NetInvAmt would fail on DBNull.
                Return Me.IsNull(Me.tablespUTFMatchingProcess.NetInvAmtColumn)
            End Function
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Sub SetNetInvAmtNull()
                ' Empties NetInvAmt, which differs from assigning 0D.
                Me(Me.tablespUTFMatchingProcess.NetInvAmtColumn) = Global.System.Convert.DBNull
            End Sub
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Function IsUpfrontRateNull() As Boolean
                ' Returns True for an empty UpfrontRate. A stored 0.0 returns False.
                Return Me.IsNull(Me.tablespUTFMatchingProcess.UpfrontRateColumn)
            End Function
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Sub SetUpfrontRateNull()
                ' Clears UpfrontRate, after which the Double getter throws StrongTypingException.
                Me(Me.tablespUTFMatchingProcess.UpfrontRateColumn) = Global.System.Convert.DBNull
            End Sub
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Function IsUpfrontChargeNull() As Boolean
                ' Guards the UpfrontCharge getter by reporting a DBNull cell.
                Return Me.IsNull(Me.tablespUTFMatchingProcess.UpfrontChargeColumn)
            End Function
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Sub SetUpfrontChargeNull()
                ' Stores DBNull in UpfrontCharge without changing any other upfront column.
                Me(Me.tablespUTFMatchingProcess.UpfrontChargeColumn) = Global.System.Convert.DBNull
            End Sub
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Function IsUpfrontRebateNull() As Boolean
                ' Returns True when UpfrontRebate is empty, meaning its getter would throw.
                Return Me.IsNull(Me.tablespUTFMatchingProcess.UpfrontRebateColumn)
            End Function
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Sub SetUpfrontRebateNull()
                ' Clears UpfrontRebate through the indexer, so the row records the change.
                Me(Me.tablespUTFMatchingProcess.UpfrontRebateColumn) = Global.System.Convert.DBNull
            End Sub
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Function IsBankChargesNull() As Boolean
                ' Tests BankCharges for DBNull. A stored zero returns False.
                Return Me.IsNull(Me.tablespUTFMatchingProcess.BankChargesColumn)
            End Function
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Sub SetBankChargesNull()
                ' After this, IsBankChargesNull returns True and the BankCharges getter throws.
                Me(Me.tablespUTFMatchingProcess.BankChargesColumn) = Global.System.Convert.DBNull
            End Sub
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Function IsGSTAmountNull() As Boolean
                ' Lets a caller tell a missing GST amount apart from a recorded zero before
                ' reading GSTAmount.
                Return Me.IsNull(Me.tablespUTFMatchingProcess.GSTAmountColumn)
            End Function
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Sub SetGSTAmountNull()
                ' Empties GSTAmount. Assigning 0 instead would leave a non-null zero.
                Me(Me.tablespUTFMatchingProcess.GSTAmountColumn) = Global.System.Convert.DBNull
            End Sub
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Function IsCpgUpFrAmtNull() As Boolean
                ' Returns True when CpgUpFrAmt holds DBNull, which is the case where its Decimal
                ' getter would throw.
                Return Me.IsNull(Me.tablespUTFMatchingProcess.CpgUpFrAmtColumn)
            End Function
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Sub SetCpgUpFrAmtNull()
                ' Clears CpgUpFrAmt. IsCpgUpFrAmtNull stays True until the setter stores a
                ' Decimal.
                Me(Me.tablespUTFMatchingProcess.CpgUpFrAmtColumn) = Global.System.Convert.DBNull
            End Sub
            
        End Class
        
    End Class
    
End Namespace
