Option Strict Off
Option Explicit On

Namespace RS_CALSAVOTran
Partial Public Class DsProUTFFo
    Inherits Global.System.Data.DataSet
    
    Partial Public Class aaUTFSecurityPdfRow
        Inherits Global.System.Data.DataRow
        
        ''' <summary>
        ''' DebuggerNonUserCode makes the debugger step over these accessors instead of into them. A
        ''' failed cast inside one is therefore easier to trace from the calling line.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property qBankAccountCode() As String
            Get
                ' No getter in this class catches the cast failure. A DBNull cell surfaces as a
                ' plain InvalidCastException, not the StrongTypingException the charge rows below
                ' raise. A caller that can meet an empty cell should test it with IsNull on that
                ' column before reading.
                Return CType(Me(Me.tableaaUTFSecurityPdf.qBankAccountCodeColumn),String)
            End Get
            Set
                ' Assigning through the DataRow indexer converts the value to the column's
                ' DataType. It raises ColumnChanging and ColumnChanged and moves an Unchanged row
                ' to Modified. A value the column cannot store raises ArgumentException, and a
                ' read-only column raises ReadOnlyException.
                Me(Me.tableaaUTFSecurityPdf.qBankAccountCodeColumn) = value
            End Set
        End Property
        
        ''' <summary>
        ''' SettlementLag, UpFrontCalcMethod, FXSource, MaxSettLag, CrSettlementLag and
        ''' CoolingOffDay all read through the same Integer cast. If a cell holds a Double or
        ''' Decimal, the fraction is rounded to the nearest even integer on read: 2.5 reads as 2,
        ''' 3.5 reads as 4, and 2.4 reads as 2.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property SettlementLag() As Integer
            Get
                ' CType from Object uses the Visual Basic runtime conversion. A cell holding
                ' another numeric type or a numeric string still converts, but a value outside the
                ' Integer range raises OverflowException rather than InvalidCastException.
                Return CType(Me(Me.tableaaUTFSecurityPdf.SettlementLagColumn),Integer)
            End Get
            Set
                ' Integer is a value type, so assigning Nothing from Visual Basic passes 0. This
                ' setter can store zero but never DBNull. To clear the cell, DBNull.Value has to
                ' go through the row indexer directly.
                Me(Me.tableaaUTFSecurityPdf.SettlementLagColumn) = value
            End Set
        End Property
        
        ''' <summary>
        ''' MinUTFSize, MinAccBalance, MinInitInvAmt and MinAddInvAmt are Decimal, which keeps
        ''' base-ten fractions exact. For example, 0.1 plus 0.2 gives exactly 0.3 in Decimal, while
        ''' the same sum in Double gives 0.30000000000000004.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property MinUTFSize() As Decimal
            Get
                ' A string cell such as "100.50" is parsed by the Visual Basic runtime before the
                ' value is returned. Text that is not a number raises InvalidCastException, and
                ' this row does not wrap it, unlike the charge row further down.
                Return CType(Me(Me.tableaaUTFSecurityPdf.MinUTFSizeColumn),Decimal)
            End Get
            Set
                ' If the column's DataType is Decimal, the value keeps its scale. So 5.00 and 5
                ' compare equal as Decimal values but print differently through ToString, because
                ' the trailing zeros are kept.
                Me(Me.tableaaUTFSecurityPdf.MinUTFSizeColumn) = value
            End Set
        End Property
        
        ''' <summary>
        ''' A zero minimum and a missing minimum are different states here. Zero reads back as 0,
        ''' while an empty cell throws InvalidCastException. Code that treats a missing minimum as
        ''' zero has to test IsNull itself.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property MinAccBalance() As Decimal
            Get
                Return CType(Me(Me.tableaaUTFSecurityPdf.MinAccBalanceColumn),Decimal)
            End Get
            Set
                Me(Me.tableaaUTFSecurityPdf.MinAccBalanceColumn) = value
            End Set
        End Property
        
        ''' <summary>
        ''' Comparing two of these Decimal properties, for example MinInitInvAmt against
        ''' MinAddInvAmt, stays exact because both sides are Decimal. Rounding only enters when a
        ''' Double operand, such as one of the rate columns, is mixed into the expression.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property MinInitInvAmt() As Decimal
            Get
                Return CType(Me(Me.tableaaUTFSecurityPdf.MinInitInvAmtColumn),Decimal)
            End Get
            Set
                ' Under Option Strict Off, a Double argument converts to Decimal implicitly when
                ' passed to this setter. Any binary rounding already present in that Double is
                ' carried into the stored amount.
                Me(Me.tableaaUTFSecurityPdf.MinInitInvAmtColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property MinAddInvAmt() As Decimal
            Get
                Return CType(Me(Me.tableaaUTFSecurityPdf.MinAddInvAmtColumn),Decimal)
            End Get
            Set
                ' Like the other amount setters, this one checks no relation to the other
                ' minimums. A row may hold a MinAddInvAmt larger than MinInitInvAmt, or a negative
                ' amount, and the property accepts it.
                Me(Me.tableaaUTFSecurityPdf.MinAddInvAmtColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property StartDate() As Date
            Get
                ' Date is a value type, so an empty cell has no Nothing to fall back on here.
                ' DBNull fails the cast, and the same holds for every Date column in this row.
                Return CType(Me(Me.tableaaUTFSecurityPdf.StartDateColumn),Date)
            End Get
            Set
                ' Assigning Nothing to a Date gives Date.MinValue, midnight on 1 January of year
                ' 1. This setter stores that as a real date, not as DBNull, so an unset Date
                ' variable written here looks like a valid value when read back.
                Me(Me.tableaaUTFSecurityPdf.StartDateColumn) = value
            End Set
        End Property
        
        ''' <summary>
        ''' StartDate, InitialOfferPeriod, EndofIOP, MaturityDate and FinancialYearEnd are
        ''' independent cells. Nothing in this row checks any order between them, so a row can hold
        ''' an EndofIOP earlier than its StartDate.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property InitialOfferPeriod() As Date
            Get
                ' The getter returns whatever time of day the cell holds. Comparing two of these
                ' dates with = also compares the times, so 5 pm and midnight on the same day are
                ' unequal. Taking .Date on both sides compares days only.
                Return CType(Me(Me.tableaaUTFSecurityPdf.InitialOfferPeriodColumn),Date)
            End Get
            Set
                Me(Me.tableaaUTFSecurityPdf.InitialOfferPeriodColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property EndofIOP() As Date
            Get
                Return CType(Me(Me.tableaaUTFSecurityPdf.EndofIOPColumn),Date)
            End Get
            Set
                Me(Me.tableaaUTFSecurityPdf.EndofIOPColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property MaturityDate() As Date
            Get
                ' If the cell holds text rather than a Date, the runtime conversion parses it
                ' under the current culture. The same text can therefore read as different dates
                ' on machines with different regional settings, or fail to parse at all.
                Return CType(Me(Me.tableaaUTFSecurityPdf.MaturityDateColumn),Date)
            End Get
            Set
                Me(Me.tableaaUTFSecurityPdf.MaturityDateColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property FinancialYearEnd() As Date
            Get
                Return CType(Me(Me.tableaaUTFSecurityPdf.FinancialYearEndColumn),Date)
            End Get
            Set
                ' Date arithmetic on a value read here, such as AddDays or AddMonths, returns a
                ' new Date and leaves the cell unchanged. Only assigning the result back through
                ' this setter updates the row.
                Me(Me.tableaaUTFSecurityPdf.FinancialYearEndColumn) = value
            End Set
        End Property
        
        ''' <summary>
        ''' The String columns of this row are qBankAccountCode, DistributionPolicy,
        ''' InvestmentPolicy, qCompanyID, MaxSettLagType, qUTFProcessGrpID and KeyInBy. They return
        ''' the stored text unchanged, with no trimming or case folding, so comparisons against them
        ''' see any padding the cell holds.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property DistributionPolicy() As String
            Get
                ' String can hold Nothing, yet a DBNull cell still throws InvalidCastException
                ' here rather than returning Nothing. An empty string stored in the cell reads
                ' back as an empty string.
                Return CType(Me(Me.tableaaUTFSecurityPdf.DistributionPolicyColumn),String)
            End Get
            Set
                ' If the column defines a MaxLength, a longer string is rejected with
                ' ArgumentException when assigned, and the cell keeps its old value. The property
                ' does not truncate anything itself.
                Me(Me.tableaaUTFSecurityPdf.DistributionPolicyColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property InvestmentPolicy() As String
            Get
                ' If the cell holds a number instead of text, the cast returns its text form
                ' produced by the runtime, and the decimal separator follows the current culture.
                Return CType(Me(Me.tableaaUTFSecurityPdf.InvestmentPolicyColumn),String)
            End Get
            Set
                Me(Me.tableaaUTFSecurityPdf.InvestmentPolicyColumn) = value
            End Set
        End Property
        
        ''' <summary>
        ''' TrailerFlag, EPFApproved, EPFSchemeFlag, UTFClearBasis, UpfrontInCost, ReInvWithCost and
        ''' PRSSchemeFlag are the Boolean columns. None of them reads an empty cell as False. The
        ''' getter throws instead, so False and unknown have to be told apart with IsNull.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property TrailerFlag() As Boolean
            Get
                ' The runtime conversion to Boolean accepts numbers and the strings True and
                ' False. A numeric cell of 0 reads as False, and any other number, such as 1 or
                ' -1, reads as True.
                Return CType(Me(Me.tableaaUTFSecurityPdf.TrailerFlagColumn),Boolean)
            End Get
            Set
                Me(Me.tableaaUTFSecurityPdf.TrailerFlagColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property EPFApproved() As Boolean
            Get
                Return CType(Me(Me.tableaaUTFSecurityPdf.EPFApprovedColumn),Boolean)
            End Get
            Set
                ' Setting False stores a real False, never DBNull. Once a flag has been written
                ' through this property, the row cannot go back to the empty state through it.
                Me(Me.tableaaUTFSecurityPdf.EPFApprovedColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property EPFSchemeFlag() As Boolean
            Get
                Return CType(Me(Me.tableaaUTFSecurityPdf.EPFSchemeFlagColumn),Boolean)
            End Get
            Set
                Me(Me.tableaaUTFSecurityPdf.EPFSchemeFlagColumn) = value
            End Set
        End Property
        
        ''' <summary>
        ''' UpFrontCalcMethod and FXSource are plain Integers here. The setter accepts any Integer
        ''' and checks the value against no list of allowed codes, so an out-of-range number is
        ''' stored as given.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property UpFrontCalcMethod() As Integer
            Get
                Return CType(Me(Me.tableaaUTFSecurityPdf.UpFrontCalcMethodColumn),Integer)
            End Get
            Set
                Me(Me.tableaaUTFSecurityPdf.UpFrontCalcMethodColumn) = value
            End Set
        End Property
        
        ''' <summary>
        ''' qCompanyID is stored and compared as text. The getter does no lookup, so a value with no
        ''' matching company elsewhere still reads back normally.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property qCompanyID() As String
            Get
                Return CType(Me(Me.tableaaUTFSecurityPdf.qCompanyIDColumn),String)
            End Get
            Set
                Me(Me.tableaaUTFSecurityPdf.qCompanyIDColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property UTFClearBasis() As Boolean
            Get
                Return CType(Me(Me.tableaaUTFSecurityPdf.UTFClearBasisColumn),Boolean)
            End Get
            Set
                Me(Me.tableaaUTFSecurityPdf.UTFClearBasisColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property UpfrontInCost() As Boolean
            Get
                Return CType(Me(Me.tableaaUTFSecurityPdf.UpfrontInCostColumn),Boolean)
            End Get
            Set
                Me(Me.tableaaUTFSecurityPdf.UpfrontInCostColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property ReInvWithCost() As Boolean
            Get
                Return CType(Me(Me.tableaaUTFSecurityPdf.ReInvWithCostColumn),Boolean)
            End Get
            Set
                Me(Me.tableaaUTFSecurityPdf.ReInvWithCostColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property FXSource() As Integer
            Get
                Return CType(Me(Me.tableaaUTFSecurityPdf.FXSourceColumn),Integer)
            End Get
            Set
                Me(Me.tableaaUTFSecurityPdf.FXSourceColumn) = value
            End Set
        End Property
        
        ''' <summary>
        ''' MaxSettLagType and MaxSettLag are separate cells, and the row keeps no link between
        ''' them. Writing one never updates or checks the other.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property MaxSettLagType() As String
            Get
                Return CType(Me(Me.tableaaUTFSecurityPdf.MaxSettLagTypeColumn),String)
            End Get
            Set
                Me(Me.tableaaUTFSecurityPdf.MaxSettLagTypeColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property MaxSettLag() As Integer
            Get
                ' Any fraction in a floating cell read here is rounded as described for
                ' SettlementLag: 1.5 reads as 2 and 0.5 reads as 0, because halves go to the even
                ' neighbour.
                Return CType(Me(Me.tableaaUTFSecurityPdf.MaxSettLagColumn),Integer)
            End Get
            Set
                Me(Me.tableaaUTFSecurityPdf.MaxSettLagColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property PerfFeeRate() As Double
            Get
                ' PerfFeeRate and HurdleRate are Double, while the minimum amounts above are
                ' Decimal. Mixing them promotes the result to Double, as noted for the charge
                ' rates below, so compare amounts against Decimal values only.
                Return CType(Me(Me.tableaaUTFSecurityPdf.PerfFeeRateColumn),Double)
            End Get
            Set
                Me(Me.tableaaUTFSecurityPdf.PerfFeeRateColumn) = value
            End Set
        End Property
        
        ''' <summary>
        ''' A rate read here is a binary fraction, so 0.07 is held as the nearest Double. A test
        ''' such as HurdleRate = 0.07 after arithmetic can fail, whereas comparing within a small
        ''' tolerance does not.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property HurdleRate() As Double
            Get
                Return CType(Me(Me.tableaaUTFSecurityPdf.HurdleRateColumn),Double)
            End Get
            Set
                Me(Me.tableaaUTFSecurityPdf.HurdleRateColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property qUTFProcessGrpID() As String
            Get
                Return CType(Me(Me.tableaaUTFSecurityPdf.qUTFProcessGrpIDColumn),String)
            End Get
            Set
                ' The setter writes the text into the cell and does no lookup of its own. Whatever
                ' constraint the column or DataSet carries is checked at assignment and raises its
                ' own exception there.
                Me(Me.tableaaUTFSecurityPdf.qUTFProcessGrpIDColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property PRSSchemeFlag() As Boolean
            Get
                Return CType(Me(Me.tableaaUTFSecurityPdf.PRSSchemeFlagColumn),Boolean)
            End Get
            Set
                Me(Me.tableaaUTFSecurityPdf.PRSSchemeFlagColumn) = value
            End Set
        End Property
        
        ''' <summary>
        ''' CrSettlementLag and SettlementLag are independent Integer cells. Reading one never falls
        ''' back to the other, and an empty CrSettlementLag throws rather than returning
        ''' SettlementLag.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property CrSettlementLag() As Integer
            Get
                Return CType(Me(Me.tableaaUTFSecurityPdf.CrSettlementLagColumn),Integer)
            End Get
            Set
                Me(Me.tableaaUTFSecurityPdf.CrSettlementLagColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property CoolingOffDay() As Integer
            Get
                Return CType(Me(Me.tableaaUTFSecurityPdf.CoolingOffDayColumn),Integer)
            End Get
            Set
                Me(Me.tableaaUTFSecurityPdf.CoolingOffDayColumn) = value
            End Set
        End Property
        
        ''' <summary>
        ''' If the cell holds a Decimal, converting it to Double keeps only about 15 to 17
        ''' significant digits. A ratio with more digits than that reads back slightly changed.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property AnnualExpRatio() As Double
            Get
                Return CType(Me(Me.tableaaUTFSecurityPdf.AnnualExpRatioColumn),Double)
            End Get
            Set
                Me(Me.tableaaUTFSecurityPdf.AnnualExpRatioColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property InternalFlag() As Short
            Get
                ' Reading succeeds only for values from -32768 to 32767. A wider number in the
                ' cell raises OverflowException on this getter, while the Short setter cannot
                ' store anything outside that range.
                Return CType(Me(Me.tableaaUTFSecurityPdf.InternalFlagColumn),Short)
            End Get
            Set
                Me(Me.tableaaUTFSecurityPdf.InternalFlagColumn) = value
            End Set
        End Property
        
        ''' <summary>
        ''' KeyInDate and KeyInBy are ordinary read-write cells. Nothing in this row fills them in
        ''' automatically, so whatever creates or edits the row has to set them before they can be
        ''' read without an exception.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property KeyInDate() As Date
            Get
                Return CType(Me(Me.tableaaUTFSecurityPdf.KeyInDateColumn),Date)
            End Get
            Set
                Me(Me.tableaaUTFSecurityPdf.KeyInDateColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property KeyInBy() As String
            Get
                Return CType(Me(Me.tableaaUTFSecurityPdf.KeyInByColumn),String)
            End Get
            Set
                Me(Me.tableaaUTFSecurityPdf.KeyInByColumn) = value
            End Set
        End Property
        
    End Class
    
    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    Partial Public Class sp_GetCommisionChargesRateRow
        Inherits Global.System.Data.DataRow
        
        ''' <summary>
        ''' DataRowBuilder has no public constructor, so this row is created by a DataTable, for
        ''' example through NewRow. Friend further limits direct construction to this assembly.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            ' MyBase.New must run first, because it binds the row to its table, and the next line
            ' reads Me.Table.
            MyBase.New(rb)
            ' The cast succeeds only when the builder comes from an
            ' sp_GetCommisionChargesRateDataTable; any other table type throws
            ' InvalidCastException here. Doing the cast once saves every accessor below from
            ' repeating it.
            Me.tablesp_GetCommisionChargesRate = CType(Me.Table,sp_GetCommisionChargesRateDataTable)
        End Sub
        
        ''' <summary>
        ''' Unlike the security row above, each getter in this row wraps its cast in Try. A missing
        ''' charge therefore surfaces as StrongTypingException, and code that catches
        ''' InvalidCastException from the other row will not catch it here.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property UpfrontAmount() As Decimal
            Get
                Try 
                    ' The indexer itself can throw before the cast runs, for example
                    ' DeletedRowInaccessibleException for a deleted row or ArgumentException for a
                    ' column not in this table. Only InvalidCastException is caught below, so
                    ' those pass through unchanged.
                    Return CType(Me(Me.tablesp_GetCommisionChargesRate.UpfrontAmountColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    ' Every InvalidCastException from the cast is rethrown with this DBNull
                    ' message, and the original is kept as InnerException. Callers that treat a
                    ' charge as optional should check IsNull on the column first rather than catch
                    ' this.
                    Throw New Global.System.Data.StrongTypingException("The value for column 'UpfrontAmount' in table 'sp_GetCommisionChargesRate' is DBNu"& _ 
                            "ll.", e)
                End Try
            End Get
            Set
                ' The setter has no Try block. A failed conversion or a read-only column surfaces
                ' as the DataRow's own exception, never as StrongTypingException.
                Me(Me.tablesp_GetCommisionChargesRate.UpfrontAmountColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property UpfrontRate() As Double
            Get
                Try 
                    ' Rates in this row are Double while amounts are Decimal. Under Option Strict
                    ' Off, Decimal times Double compiles without a cast and yields a Double. For
                    ' example, 1000.10 times a rate of 0.015 gives about 15.0015 as a binary
                    ' fraction, and it needs explicit rounding before going back into a Decimal
                    ' column.
                    Return CType(Me(Me.tablesp_GetCommisionChargesRate.UpfrontRateColumn),Double)
                Catch e As Global.System.InvalidCastException
                    ' The two string pieces are joined at compile time, so the split inside the
                    ' word DBNull leaves the message whole. "DBNu" & "ll." reads as "DBNull.".
                    Throw New Global.System.Data.StrongTypingException("The value for column 'UpfrontRate' in table 'sp_GetCommisionChargesRate' is DBNul"& _ 
                            "l.", e)
                End Try
            End Get
            Set
                Me(Me.tablesp_GetCommisionChargesRate.UpfrontRateColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property CommAmount() As Decimal
            Get
                Try 
                    ' This row never derives an amount from a rate. CommAmount and CommRate are
                    ' separate cells, so writing one leaves the other as it was.
                    Return CType(Me(Me.tablesp_GetCommisionChargesRate.CommAmountColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'CommAmount' in table 'sp_GetCommisionChargesRate' is DBNu"& _ 
                            "ll.", e)
                End Try
            End Get
            Set
                ' A value written here raises the table's ColumnChanging and ColumnChanged events
                ' just as in the security row. A handler that rejects the value in ColumnChanging
                ' stops the assignment.
                Me(Me.tablesp_GetCommisionChargesRate.CommAmountColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property CommRate() As Double
            Get
                Try 
                    Return CType(Me(Me.tablesp_GetCommisionChargesRate.CommRateColumn),Double)
                Catch e As Global.System.InvalidCastException
                    ' Concatenating the empty string adds nothing, so this message ends at DBNull
                    ' like the others.
                    Throw New Global.System.Data.StrongTypingException("The value for column 'CommRate' in table 'sp_GetCommisionChargesRate' is DBNull."& _ 
                            "", e)
                End Try
            End Get
            Set
                Me(Me.tablesp_GetCommisionChargesRate.CommRateColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property ChargeCode() As String
            Get
                Try 
                    ' A ChargeCode holding an empty string reads back as an empty string without
                    ' any exception. Only DBNull, or another cast failure, is turned into
                    ' StrongTypingException.
                    Return CType(Me(Me.tablesp_GetCommisionChargesRate.ChargeCodeColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'ChargeCode' in table 'sp_GetCommisionChargesRate' is DBNu"& _ 
                            "ll.", e)
                End Try
            End Get
            Set
                Me(Me.tablesp_GetCommisionChargesRate.ChargeCodeColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property CpgUpfrontAmt() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tablesp_GetCommisionChargesRate.CpgUpfrontAmtColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'CpgUpfrontAmt' in table 'sp_GetCommisionChargesRate' is DB"& _ 
                            "Null.", e)
                End Try
            End Get
            Set
                ' Assigning 0 stores a real zero. No setter in this row writes DBNull, so a charge
                ' cell, once set, cannot be returned to the null state through these properties.
                Me(Me.tablesp_GetCommisionChargesRate.CpgUpfrontAmtColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property CpfUpfrontRate() As Double
            Get
                Try 
                    Return CType(Me(Me.tablesp_GetCommisionChargesRate.CpfUpfrontRateColumn),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'CpfUpfrontRate' in table 'sp_GetCommisionChargesRate' is DB"& _ 
                            "Null.", e)
                End Try
            End Get
            Set
                Me(Me.tablesp_GetCommisionChargesRate.CpfUpfrontRateColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property CpgCommAmt() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tablesp_GetCommisionChargesRate.CpgCommAmtColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'CpgCommAmt' in table 'sp_GetCommisionChargesRate' is DBNu"& _ 
                            "ll.", e)
                End Try
            End Get
            Set
                Me(Me.tablesp_GetCommisionChargesRate.CpgCommAmtColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property CpgCommRate() As Double
            Get
                Try 
                    ' The caught exception is passed as the inner exception. The actual cause of a
                    ' failure, for instance a text cell that is not a number, is still visible
                    ' under the DBNull message.
                    Return CType(Me(Me.tablesp_GetCommisionChargesRate.CpgCommRateColumn),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'CpgCommRate' in table 'sp_GetCommisionChargesRate' is DBNu"& _ 
                            "ll.", e)
                End Try
            End Get
            Set
                Me(Me.tablesp_GetCommisionChargesRate.CpgCommRateColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property RedeemRate() As Double
            Get
                Try 
                    ' RedeemRate is a Double and RedeemFeeAmt is a Decimal. The row stores both
                    ' and chooses between neither, so a caller reading both gets two independent
                    ' values.
                    Return CType(Me(Me.tablesp_GetCommisionChargesRate.RedeemRateColumn),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'RedeemRate' in table 'sp_GetCommisionChargesRate' is DBNul"& _ 
                            "l.", e)
                End Try
            End Get
            Set
                Me(Me.tablesp_GetCommisionChargesRate.RedeemRateColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property RedeemFeeAmt() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tablesp_GetCommisionChargesRate.RedeemFeeAmtColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'RedeemFeeAmt' in table 'sp_GetCommisionChargesRate' is DBNu"& _ 
                            "ll.", e)
                End Try
            End Get
            Set
                Me(Me.tablesp_GetCommisionChargesRate.RedeemFeeAmtColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property SwitchFee() As Decimal
            Get
                Try 
                    ' SwitchFee has no matching rate column in this row. It is read and written
                    ' only as a Decimal amount.
                    Return CType(Me(Me.tablesp_GetCommisionChargesRate.SwitchFeeColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'SwitchFee' in table 'sp_GetCommisionChargesRate' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablesp_GetCommisionChargesRate.SwitchFeeColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property sErrMsg() As String
            Get
                Try 
                    ' sErrMsg throws on DBNull like every other column. A row that carries no
                    ' message cannot be checked by reading this property; use IsNull on
                    ' sErrMsgColumn first.
                    Return CType(Me(Me.tablesp_GetCommisionChargesRate.sErrMsgColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'sErrMsg' in table 'sp_GetCommisionChargesRate' is DBNull.", e)
                End Try
            End Get
            Set
                ' Setting an empty string stores an empty string, which IsNull then reports as not
                ' null. Only DBNull.Value in the cell counts as null there, so an empty message
                ' and no message are different states.
                Me(Me.tablesp_GetCommisionChargesRate.sErrMsgColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property UpfrontTax() As Decimal
            Get
                Try 
                    ' UpfrontTax is a stored cell. This row does not compute it from UpfrontAmount
                    ' or UpfrontRate, so after an amount changes, the tax keeps its old value
                    ' until it is written too.
                    Return CType(Me(Me.tablesp_GetCommisionChargesRate.UpfrontTaxColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'UpfrontTax' in table 'sp_GetCommisionChargesRate' is DBNul"& _ 
                            "l.", e)
                End Try
            End Get
            Set
                Me(Me.tablesp_GetCommisionChargesRate.UpfrontTaxColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property CommTax() As Decimal
            Get
                Try 
                    ' CommTax follows the same rule as UpfrontTax. It is only read from its own
                    ' cell and is never derived from CommAmount or CommRate here.
                    Return CType(Me(Me.tablesp_GetCommisionChargesRate.CommTaxColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'CommTax' in table 'sp_GetCommisionChargesRate' is DBNull.", e)
                End Try
            End Get
            Set
                ' Each setter writes one cell in memory. The change stays in the row as a pending
                ' Modified value until AcceptChanges, RejectChanges or an update through a data
                ' adapter deals with it.
                Me(Me.tablesp_GetCommisionChargesRate.CommTaxColumn) = value
            End Set
        End Property
        
    End Class
    
End Class
End Namespace
