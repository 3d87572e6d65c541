' Four typed DataRow classes nested in the DsProCshFo dataset, each exposing the columns of one
' DataTable as typed properties that read and write through the DataRow indexer, using DataColumn
' objects taken from the row's typed table. Each row constructor casts Me.Table to its typed
' DataTable and keeps it in a field, so every property can reach its column without casting again.
' Getters convert the stored Object with CType. In sp_GenCashPoolFundComponentRow and
' sp_GenCashProjectionSummaryTotalSumSameDateRow most getters turn the InvalidCastException caused
' by DBNull into a StrongTypingException, while the remaining getters let it escape unchanged.
' Where IsXNull and SetXNull pairs exist, callers test IsXNull before reading, and SetXNull stores
' DBNull instead of a typed value.
Option Strict Off
Option Explicit On

Imports System
Imports System.Data
Imports System.Diagnostics
Imports System.Xml.Serialization

Namespace RS_GarleNo

Partial Public Class DsProCshFo
    Inherits Global.System.Data.DataSet
    
    Partial Public Class TmpCYDATRAWithdrawalProcessRow
        Inherits Global.System.Data.DataRow
        
        ''' <summary>
        ''' No property of this row catches exceptions. When Status holds DBNull, CType to String
        ''' throws a plain InvalidCastException that reaches the caller unchanged, so code reading
        ''' incomplete rows has to test the column with Me.IsNull first.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property Status() As String
            Get
                ' Me(column) reads the Default version of the row. That is the proposed value
                ' while the row is between BeginEdit and EndEdit, and the current value otherwise.
                ' On a deleted row the read throws DeletedRowInaccessibleException instead of
                ' returning a value.
                Return CType(Me(Me.tableTmpCYDATRAWithdrawalProcess.StatusColumn),String)
            End Get
            Set
                ' Writing through the indexer raises the table's ColumnChanging and ColumnChanged
                ' events and moves an Unchanged row to Modified. It can throw if the column is
                ' read-only or the value breaks a constraint. Inside BeginEdit the value stays
                ' proposed until EndEdit.
                Me(Me.tableTmpCYDATRAWithdrawalProcess.StatusColumn) = value
            End Set
        End Property
        
        ''' <summary>
        ''' The rate is a Double while the MYR amounts are Decimal. Multiplying a Decimal by a
        ''' Double in VB gives a Double, and Option Strict Off lets that result be narrowed back
        ''' into a Decimal property without an explicit conversion. Any binary rounding in the
        ''' Double therefore lands in the stored amount.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property ExchgRateToMYR() As Double
            Get
                ' CType of a boxed value to Double goes through the VB runtime conversion. DBNull
                ' is not turned into 0 but fails with InvalidCastException.
                Return CType(Me(Me.tableTmpCYDATRAWithdrawalProcess.ExchgRateToMYRColumn),Double)
            End Get
            Set
                Me(Me.tableTmpCYDATRAWithdrawalProcess.ExchgRateToMYRColumn) = value
            End Set
        End Property
        
        ''' <summary>
        ''' A missing amount is never read as 0D; the cast throws instead. A stored zero and an
        ''' absent value can only be told apart by checking the column's null state before reading.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property GrossAmountMYR() As Decimal
            Get
                Return CType(Me(Me.tableTmpCYDATRAWithdrawalProcess.GrossAmountMYRColumn),Decimal)
            End Get
            Set
                ' The Decimal is boxed and handed to the indexer. The indexer converts it to the
                ' column's DataType and throws ArgumentException if it cannot.
                Me(Me.tableTmpCYDATRAWithdrawalProcess.GrossAmountMYRColumn) = value
            End Set
        End Property
        
        ''' <summary>
        ''' The row does not tie net, gross and charges together. Each setter writes only its own
        ''' column, so a caller that changes one amount must update any dependent amount itself.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property NetAmountMYR() As Decimal
            Get
                Return CType(Me(Me.tableTmpCYDATRAWithdrawalProcess.NetAmountMYRColumn),Decimal)
            End Get
            Set
                Me(Me.tableTmpCYDATRAWithdrawalProcess.NetAmountMYRColumn) = value
            End Set
        End Property
        
        ''' <summary>
        ''' Reading this value has the same failure mode as the other Decimal columns here: DBNull
        ''' raises InvalidCastException from the cast, not a zero charge.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property ExpBankChargesMYR() As Decimal
            Get
                Return CType(Me(Me.tableTmpCYDATRAWithdrawalProcess.ExpBankChargesMYRColumn),Decimal)
            End Get
            Set
                Me(Me.tableTmpCYDATRAWithdrawalProcess.ExpBankChargesMYRColumn) = value
            End Set
        End Property
        
        ''' <summary>
        ''' A stored empty string reads back normally, but DBNull throws. The two states are
        ''' distinct, and only the second needs a null test before the read.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property ChequeNo() As String
            Get
                Return CType(Me(Me.tableTmpCYDATRAWithdrawalProcess.ChequeNoColumn),String)
            End Get
            Set
                Me(Me.tableTmpCYDATRAWithdrawalProcess.ChequeNoColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property Remarks() As String
            Get
                Return CType(Me(Me.tableTmpCYDATRAWithdrawalProcess.RemarksColumn),String)
            End Get
            Set
                Me(Me.tableTmpCYDATRAWithdrawalProcess.RemarksColumn) = value
            End Set
        End Property
        
        ''' <summary>
        ''' The Date comes back exactly as stored, time of day included. Nothing here truncates it,
        ''' so comparisons by calendar day need .Date on the result.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property KeyInDate() As Date
            Get
                Return CType(Me(Me.tableTmpCYDATRAWithdrawalProcess.KeyInDateColumn),Date)
            End Get
            Set
                ' Date is a value type, so assigning Nothing from VB passes #1/1/0001# into this
                ' setter. That value is stored as a real date, not as DBNull.
                Me(Me.tableTmpCYDATRAWithdrawalProcess.KeyInDateColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property KeyInBy() As String
            Get
                Return CType(Me(Me.tableTmpCYDATRAWithdrawalProcess.KeyInByColumn),String)
            End Get
            Set
                Me(Me.tableTmpCYDATRAWithdrawalProcess.KeyInByColumn) = value
            End Set
        End Property
        
        ''' <summary>
        ''' This is a Double like ExchgRateToMYR, so the two rates can be compared or combined
        ''' without conversion. Combining either rate with the Decimal amounts brings in the
        ''' Double-to-Decimal narrowing described above.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property MiddleExchangeRate() As Double
            Get
                Return CType(Me(Me.tableTmpCYDATRAWithdrawalProcess.MiddleExchangeRateColumn),Double)
            End Get
            Set
                Me(Me.tableTmpCYDATRAWithdrawalProcess.MiddleExchangeRateColumn) = value
            End Set
        End Property
        
        ''' <summary>
        ''' As with every Date column in this row, DBNull here throws on read. Callers that treat an
        ''' unfilled processing date as a state must check IsNull on the column rather than compare
        ''' against a sentinel.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property ProcessedDate() As Date
            Get
                Return CType(Me(Me.tableTmpCYDATRAWithdrawalProcess.ProcessedDateColumn),Date)
            End Get
            Set
                Me(Me.tableTmpCYDATRAWithdrawalProcess.ProcessedDateColumn) = value
            End Set
        End Property
        
        ''' <summary>
        ''' The user column and ProcessedDate are written by separate setters. Setting one leaves
        ''' the other as it was, so filling only one leaves the row partly updated.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property ProcessedBy() As String
            Get
                Return CType(Me(Me.tableTmpCYDATRAWithdrawalProcess.ProcessedByColumn),String)
            End Get
            Set
                Me(Me.tableTmpCYDATRAWithdrawalProcess.ProcessedByColumn) = value
            End Set
        End Property
        
        ''' <summary>
        ''' Time of day is kept here as well; a cheque date compared with a day-only value matches
        ''' only when the stored time is midnight.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property ChequeDate() As Date
            Get
                Return CType(Me(Me.tableTmpCYDATRAWithdrawalProcess.ChequeDateColumn),Date)
            End Get
            Set
                Me(Me.tableTmpCYDATRAWithdrawalProcess.ChequeDateColumn) = value
            End Set
        End Property
        
        ''' <summary>
        ''' ReportDateOne and ReportDateTwo are independent columns. Neither setter checks the order
        ''' of the two dates, so a range with its ends reversed is stored without complaint.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property ReportDateOne() As Date
            Get
                Return CType(Me(Me.tableTmpCYDATRAWithdrawalProcess.ReportDateOneColumn),Date)
            End Get
            Set
                Me(Me.tableTmpCYDATRAWithdrawalProcess.ReportDateOneColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property ReportDateTwo() As Date
            Get
                Return CType(Me(Me.tableTmpCYDATRAWithdrawalProcess.ReportDateTwoColumn),Date)
            End Get
            Set
                Me(Me.tableTmpCYDATRAWithdrawalProcess.ReportDateTwoColumn) = value
            End Set
        End Property
        
        ''' <summary>
        ''' Approval date and ApprovedBy are separate columns with separate setters. Writing the
        ''' date does not record the user, and the reverse is also true.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property ApproveDate() As Date
            Get
                Return CType(Me(Me.tableTmpCYDATRAWithdrawalProcess.ApproveDateColumn),Date)
            End Get
            Set
                Me(Me.tableTmpCYDATRAWithdrawalProcess.ApproveDateColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property ApprovedBy() As String
            Get
                Return CType(Me(Me.tableTmpCYDATRAWithdrawalProcess.ApprovedByColumn),String)
            End Get
            Set
                Me(Me.tableTmpCYDATRAWithdrawalProcess.ApprovedByColumn) = value
            End Set
        End Property
        
        ''' <summary>
        ''' The value is stored as given. The row checks no list of allowed modes, so any matching
        ''' against expected strings happens in code that reads it, and the comparison is
        ''' case-sensitive unless that code says otherwise.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property PaymentMode() As String
            Get
                Return CType(Me(Me.tableTmpCYDATRAWithdrawalProcess.PaymentModeColumn),String)
            End Get
            Set
                Me(Me.tableTmpCYDATRAWithdrawalProcess.PaymentModeColumn) = value
            End Set
        End Property
        
        ''' <summary>
        ''' This is another non-nullable Date accessor. An unset request date can only be detected
        ''' with IsNull on the column, because this getter throws on DBNull.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property RequestApproveDate() As Date
            Get
                Return CType(Me(Me.tableTmpCYDATRAWithdrawalProcess.RequestApproveDateColumn),Date)
            End Get
            Set
                Me(Me.tableTmpCYDATRAWithdrawalProcess.RequestApproveDateColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property RequestApprovedBy() As String
            Get
                Return CType(Me(Me.tableTmpCYDATRAWithdrawalProcess.RequestApprovedByColumn),String)
            End Get
            Set
                Me(Me.tableTmpCYDATRAWithdrawalProcess.RequestApprovedByColumn) = value
            End Set
        End Property
        
        ''' <summary>
        ''' Like the other Date setters, assigning Nothing stores #1/1/0001# rather than clearing
        ''' the column.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property GenFeeDate() As Date
            Get
                Return CType(Me(Me.tableTmpCYDATRAWithdrawalProcess.GenFeeDateColumn),Date)
            End Get
            Set
                Me(Me.tableTmpCYDATRAWithdrawalProcess.GenFeeDateColumn) = value
            End Set
        End Property
        
        ''' <summary>
        ''' This is a Decimal like the MYR amounts but separate from them. The row keeps no link
        ''' between this fee and any other amount column.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property ExpCustFee() As Decimal
            Get
                Return CType(Me(Me.tableTmpCYDATRAWithdrawalProcess.ExpCustFeeColumn),Decimal)
            End Get
            Set
                Me(Me.tableTmpCYDATRAWithdrawalProcess.ExpCustFeeColumn) = value
            End Set
        End Property
    End Class
    
    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    Public Class sp_GenCashPoolFundComponentRow
        Inherits Global.System.Data.DataRow
        
        ''' <summary>
        ''' Set once in the constructor and read by every accessor of this class. Nothing else
        ''' assigns it, so all properties index through the same typed table object.
        ''' </summary>
        Private tablesp_GenCashPoolFundComponent As sp_GenCashPoolFundComponentDataTable
        
        ''' <summary>
        ''' Friend keeps code outside the assembly from building these rows directly. The
        ''' DataRowBuilder argument is passed straight to the base DataRow constructor.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            ' MyBase.New must run before the cast below, because Me.Table is only available after
            ' the base constructor has attached the row.
            MyBase.New(rb)
            ' If the builder came from a table that is not an
            ' sp_GenCashPoolFundComponentDataTable, this cast throws InvalidCastException, so a
            ' row of this class cannot be created for any other table.
            Me.tablesp_GenCashPoolFundComponent = CType(Me.Table,sp_GenCashPoolFundComponentDataTable)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property qFundCode() As String
            Get
                ' qFundCode is the only getter in this row without a Try block and without an
                ' IsNull/SetNull pair here. DBNull in this column therefore surfaces as
                ' InvalidCastException rather than StrongTypingException.
                Return CType(Me(Me.tablesp_GenCashPoolFundComponent.qFundCodeColumn),String)
            End Get
            Set
                Me(Me.tablesp_GenCashPoolFundComponent.qFundCodeColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property FundName() As String
            Get
                ' The value is read once and cast. Only InvalidCastException is intercepted, and
                ' any other exception from the read, such as a deleted-row error, passes through
                ' unchanged.
                Try 
                    Return CType(Me(Me.tablesp_GenCashPoolFundComponent.FundNameColumn),String)
                Catch e As Global.System.InvalidCastException
                    ' The original InvalidCastException is kept as the inner exception. The
                    ' message names the column and the table, so the failing field can be
                    ' identified from the exception alone.
                    Throw New Global.System.Data.StrongTypingException("The value for column 'FundName' in table 'sp_GenCashPoolFundComponent' is DBNu"& _ 
                            "ll.", e)
                End Try
            End Get
            Set
                Me(Me.tablesp_GenCashPoolFundComponent.FundNameColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property qCurrency() As String
            Get
                ' Same wrapping as FundName. Callers that catch StrongTypingException can handle
                ' any of the six wrapped columns in one place.
                Try 
                    Return CType(Me(Me.tablesp_GenCashPoolFundComponent.qCurrencyColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'qCurrency' in table 'sp_GenCashPoolFundComponent' is DBN"& _ 
                            "ull.", e)
                End Try
            End Get
            Set
                Me(Me.tablesp_GenCashPoolFundComponent.qCurrencyColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property qCPCode() As String
            Get
                ' The Try does no null check of its own; the cast failing on DBNull is what
                ' signals the missing value.
                Try 
                    Return CType(Me(Me.tablesp_GenCashPoolFundComponent.qCPCodeColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'qCPCode' in table 'sp_GenCashPoolFundComponent' is DBNul"& _ 
                            "l.", e)
                End Try
            End Get
            Set
                Me(Me.tablesp_GenCashPoolFundComponent.qCPCodeColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property GLBankBalance() As Decimal
            Get
                ' A DBNull balance is reported as StrongTypingException, not read as 0D. A caller
                ' that wants to treat a missing balance as zero must call IsGLBankBalanceNull
                ' first and substitute the zero itself.
                Try 
                    Return CType(Me(Me.tablesp_GenCashPoolFundComponent.GLBankBalanceColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'GLBankBalance' in table 'sp_GenCashPoolFundComponent' is"& _ 
                            " DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablesp_GenCashPoolFundComponent.GLBankBalanceColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property Inflow() As Decimal
            Get
                ' Inflow and Outflow are read and written separately. Nothing here nets them
                ' against each other or against GLBankBalance or MarketValueSC.
                Try 
                    Return CType(Me(Me.tablesp_GenCashPoolFundComponent.InflowColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Inflow' in table 'sp_GenCashPoolFundComponent' is DBNul"& _ 
                            "l.", e)
                End Try
            End Get
            Set
                Me(Me.tablesp_GenCashPoolFundComponent.InflowColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property Outflow() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tablesp_GenCashPoolFundComponent.OutflowColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Outflow' in table 'sp_GenCashPoolFundComponent' is DBNul"& _ 
                            "l.", e)
                End Try
            End Get
            Set
                Me(Me.tablesp_GenCashPoolFundComponent.OutflowColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property MarketValueSC() As Decimal
            Get
                ' This is the last of the wrapped Decimal columns. A row with DBNull here and
                ' values elsewhere still reads all other properties normally, because each
                ' property checks only its own column.
                Try 
                    Return CType(Me(Me.tablesp_GenCashPoolFundComponent.MarketValueSCColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'MarketValueSC' in table 'sp_GenCashPoolFundComponent' is "& _ 
                            "DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablesp_GenCashPoolFundComponent.MarketValueSCColumn) = value
            End Set
        End Property
        
        ''' <summary>
        ''' DataRow.IsNull reads the same Default version the getter reads. A False result means
        ''' reading FundName will not fail because of DBNull.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function IsFundNameNull() As Boolean
            Return Me.IsNull(Me.tablesp_GenCashPoolFundComponent.FundNameColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub SetFundNameNull()
            ' Convert.DBNull is DBNull.Value. Storing it goes through the normal indexer, so it
            ' raises the column events and can be rejected with NoNullAllowedException if the
            ' column does not allow nulls.
            Me(Me.tablesp_GenCashPoolFundComponent.FundNameColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function IsqCurrencyNull() As Boolean
            ' Checking this first avoids the StrongTypingException from qCurrency. The test and
            ' the read look at the same row version, so no edit state can come between them within
            ' one call sequence.
            Return Me.IsNull(Me.tablesp_GenCashPoolFundComponent.qCurrencyColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub SetqCurrencyNull()
            Me(Me.tablesp_GenCashPoolFundComponent.qCurrencyColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function IsqCPCodeNull() As Boolean
            Return Me.IsNull(Me.tablesp_GenCashPoolFundComponent.qCPCodeColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub SetqCPCodeNull()
            ' After this call IsqCPCodeNull returns True, and the qCPCode getter throws until a
            ' string is assigned again.
            Me(Me.tablesp_GenCashPoolFundComponent.qCPCodeColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function IsGLBankBalanceNull() As Boolean
            ' For example, if a balance row has GLBankBalance = 1500.25 and Inflow left as DBNull,
            ' this returns False, IsInflowNull returns True, and only reading Inflow throws.
            Return Me.IsNull(Me.tablesp_GenCashPoolFundComponent.GLBankBalanceColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub SetGLBankBalanceNull()
            Me(Me.tablesp_GenCashPoolFundComponent.GLBankBalanceColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function IsInflowNull() As Boolean
            ' Pair each read of Inflow with this test. A True result means the getter would throw
            ' StrongTypingException instead of returning a number.
            Return Me.IsNull(Me.tablesp_GenCashPoolFundComponent.InflowColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub SetInflowNull()
            ' Clearing Inflow does not touch Outflow or any other column. Each SetXNull clears
            ' exactly one column.
            Me(Me.tablesp_GenCashPoolFundComponent.InflowColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function IsOutflowNull() As Boolean
            Return Me.IsNull(Me.tablesp_GenCashPoolFundComponent.OutflowColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub SetOutflowNull()
            Me(Me.tablesp_GenCashPoolFundComponent.OutflowColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function IsMarketValueSCNull() As Boolean
            ' The market value is the only column this test inspects; the method does not look at
            ' qFundCode or any other key of the row.
            Return Me.IsNull(Me.tablesp_GenCashPoolFundComponent.MarketValueSCColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub SetMarketValueSCNull()
            ' As with the other SetXNull methods, this marks an Unchanged row as Modified, because
            ' it is an ordinary column write.
            Me(Me.tablesp_GenCashPoolFundComponent.MarketValueSCColumn) = Global.System.Convert.DBNull
        End Sub
    End Class
    
    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    Public Class FoCshBufferSettingCalsavoRow
        Inherits Global.System.Data.DataRow
        
        ''' <summary>
        ''' Filled once by the constructor below. All five properties of this row take their
        ''' DataColumn objects from it.
        ''' </summary>
        Private tableFoCshBufferSettingCalsavo As FoCshBufferSettingCalsavoDataTable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            ' As in the other typed rows, this depends on MyBase.New having set Me.Table. It also
            ' requires the row to come from a FoCshBufferSettingCalsavoDataTable.
            Me.tableFoCshBufferSettingCalsavo = CType(Me.Table,FoCshBufferSettingCalsavoDataTable)
        End Sub
        
        ''' <summary>
        ''' No getter in this row catches InvalidCastException, and the row has no IsNull helpers.
        ''' DBNull in any of its five columns reaches callers as a plain InvalidCastException.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property qFundCode() As String
            Get
                Return CType(Me(Me.tableFoCshBufferSettingCalsavo.qFundCodeColumn),String)
            End Get
            Set
                Me(Me.tableFoCshBufferSettingCalsavo.qFundCodeColumn) = value
            End Set
        End Property
        
        ''' <summary>
        ''' BufferPercentage and BufferAbsolute are independent columns. The row stores both without
        ''' checking one against the other, and setting one does not clear the other.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property BufferPercentage() As Double
            Get
                Return CType(Me(Me.tableFoCshBufferSettingCalsavo.BufferPercentageColumn),Double)
            End Get
            Set
                Me(Me.tableFoCshBufferSettingCalsavo.BufferPercentageColumn) = value
            End Set
        End Property
        
        ''' <summary>
        ''' This is held as a Decimal, unlike BufferPercentage, which is a Double. Code comparing
        ''' the two needs a conversion, and under Option Strict Off that conversion happens
        ''' implicitly.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property BufferAbsolute() As Decimal
            Get
                Return CType(Me(Me.tableFoCshBufferSettingCalsavo.BufferAbsoluteColumn),Decimal)
            End Get
            Set
                Me(Me.tableFoCshBufferSettingCalsavo.BufferAbsoluteColumn) = value
            End Set
        End Property
        
        ''' <summary>
        ''' Like the other Date columns, the stored value keeps its time of day, and DBNull throws
        ''' on read.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property KeyInDate() As Date
            Get
                Return CType(Me(Me.tableFoCshBufferSettingCalsavo.KeyInDateColumn),Date)
            End Get
            Set
                Me(Me.tableFoCshBufferSettingCalsavo.KeyInDateColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property KeyInBy() As String
            Get
                Return CType(Me(Me.tableFoCshBufferSettingCalsavo.KeyInByColumn),String)
            End Get
            Set
                Me(Me.tableFoCshBufferSettingCalsavo.KeyInByColumn) = value
            End Set
        End Property
    End Class
    
    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    Partial Public Class sp_GenCashProjectionSummaryTotalSumSameDateRow
        Inherits Global.System.Data.DataRow
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            ' The cast fixes the row to sp_GenCashProjectionSummaryTotalSumSameDateDataTable.
            ' Every property of this row indexes through the table reference stored here.
            Me.tablesp_GenCashProjectionSummaryTotalSumSameDate = CType(Me.Table,sp_GenCashProjectionSummaryTotalSumSameDateDataTable)
        End Sub
        
        ''' <summary>
        ''' FundName is the only getter in this row without a Try block. DBNull here raises
        ''' InvalidCastException, while the three other getters raise StrongTypingException.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property FundName() As String
            Get
                Return CType(Me(Me.tablesp_GenCashProjectionSummaryTotalSumSameDate.FundNameColumn),String)
            End Get
            Set
                Me(Me.tablesp_GenCashProjectionSummaryTotalSumSameDate.FundNameColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property qFundCode() As String
            Get
                Try 
                    ' The message text is split across two literals joined with &. The joined
                    ' string names the column and the table in full.
                    Return CType(Me(Me.tablesp_GenCashProjectionSummaryTotalSumSameDate.qFundCodeColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'qFundCode' in table 'sp_GenCashProjectionSummaryTotalSumSa"& _ 
                            "meDate' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablesp_GenCashProjectionSummaryTotalSumSameDate.qFundCodeColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property StockCurrency() As String
            Get
                Try 
                    Return CType(Me(Me.tablesp_GenCashProjectionSummaryTotalSumSameDate.StockCurrencyColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'StockCurrency' in table 'sp_GenCashProjectionSummaryTotalSu"& _ 
                            "mSameDate' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablesp_GenCashProjectionSummaryTotalSumSameDate.StockCurrencyColumn) = value
            End Set
        End Property
        
        ''' <summary>
        ''' Date cannot hold a null, so a DBNull in this column cannot be returned and the cast
        ''' failure is reported as StrongTypingException instead.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property SetDate() As Date
            Get
                Try 
                    Return CType(Me(Me.tablesp_GenCashProjectionSummaryTotalSumSameDate.SetDateColumn),Date)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'SetDate' in table 'sp_GenCashProjectionSummaryTotalSumSame"& _ 
                            "Date' is DBNull.", e)
                End Try
            End Get
            Set
                ' Assigning Nothing to this property from VB stores #1/1/0001#, not DBNull,
                ' because the Date parameter cannot carry a null.
                Me(Me.tablesp_GenCashProjectionSummaryTotalSumSameDate.SetDateColumn) = value
            End Set
        End Property
        
    End Class
    
End Class

End Namespace
