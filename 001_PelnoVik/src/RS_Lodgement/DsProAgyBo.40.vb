' Strongly typed DataRow classes nested in the DsProAgyBo DataSet give named, typed access to five
' result tables: agent account commission details, a base commission calculation, agent payment
' transactions, payment settlement transactions and agent charge codes. Each row class stores a
' reference to its owning typed table once, in its constructor, and every accessor reads or writes
' the DataRow indexer through that table's column objects rather than by column name. Getters
' convert the stored object with CType, so a DBNull field fails the conversion. Only the BFComm,
' MonthComm, CummComm and CommAmount fields have paired Is...Null and Set...Null methods, and
' callers should test those before reading.
Imports System.ComponentModel
Imports System.Xml.Serialization

Namespace RS_Lodgement
Partial Public Class DsProAgyBo
    Inherits Global.System.Data.DataSet
    
    Partial Public Class spGetAgentAccountCommDetailsRow
        Inherits Global.System.Data.DataRow
        
        ''' <summary>
        ''' Returns True when BFComm holds DBNull, using DataRow.IsNull with the column object
        ''' instead of a column name, which skips a name lookup on every call. Call it before
        ''' converting BFComm to a typed value, because a null there makes the conversion throw.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function IsBFCommNull() As Boolean
            Return Me.IsNull(Me.tablespGetAgentAccountCommDetails.BFCommColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub SetBFCommNull()
            ' Convert.DBNull is the same object as DBNull.Value, so after this assignment
            ' IsBFCommNull returns True. On a row that already belongs to its table, the write
            ' moves RowState from Unchanged to Modified. The table still applies the column's
            ' AllowDBNull setting to the new value.
            Me(Me.tablespGetAgentAccountCommDetails.BFCommColumn) = Global.System.Convert.DBNull
        End Sub
        
        ''' <summary>
        ''' This is the same null test as IsBFCommNull but for MonthComm. Each of the three
        ''' commission fields is tested and cleared on its own, so one can be null while the others
        ''' still hold values.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function IsMonthCommNull() As Boolean
            Return Me.IsNull(Me.tablespGetAgentAccountCommDetails.MonthCommColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub SetMonthCommNull()
            ' This clears only MonthComm. BFComm and CummComm keep their current values, and
            ' reading MonthComm as a typed value afterwards will fail until a real value is
            ' written back.
            Me(Me.tablespGetAgentAccountCommDetails.MonthCommColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function IsCummCommNull() As Boolean
            ' This reports whether CummComm is DBNull. It reads the row's current version, so the
            ' result reflects any uncommitted edit made through SetCummCommNull or an assignment.
            Return Me.IsNull(Me.tablespGetAgentAccountCommDetails.CummCommColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub SetCummCommNull()
            ' This writes DBNull into CummComm through the row indexer. As with the other two
            ' Set...Null methods, no other field is touched and nothing is recalculated.
            Me(Me.tablespGetAgentAccountCommDetails.CummCommColumn) = Global.System.Convert.DBNull
        End Sub
    End Class
    
    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    Public Class spCalcAgentBaseCommRow
        Inherits Global.System.Data.DataRow
        
        ''' <summary>
        ''' This field holds the typed table that owns this row, and every accessor in the class
        ''' resolves its column through it. It is assigned once in the constructor and never
        ''' reassigned, so it always matches the table the row was built for.
        ''' </summary>
        Private tablespCalcAgentBaseComm As spCalcAgentBaseCommDataTable
        
        ''' <summary>
        ''' Rows are built only through the table's row-creation path, because a DataRowBuilder
        ''' cannot be constructed by callers, for example through NewRow. Friend scope also keeps
        ''' code outside this assembly from calling the constructor directly.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            ' The cast assumes the row's table is an spCalcAgentBaseCommDataTable. If the builder
            ' came from any other table type, CType throws InvalidCastException and the row is
            ' never completed.
            Me.tablespCalcAgentBaseComm = CType(Me.Table,spCalcAgentBaseCommDataTable)
        End Sub
        
        ''' <summary>
        ''' This is the typed view of CommAmount as Decimal. It is the only property in this group
        ''' whose getter turns a failed cast into a StrongTypingException. The exception message
        ''' names the column and the table, and the original InvalidCastException is kept as the
        ''' inner exception.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property CommAmount() As Decimal
            Get
                Try 
                    ' CType unboxes a stored Decimal directly, but on DBNull.Value it throws
                    ' InvalidCastException, which is the only exception caught below. Other
                    ' failures still propagate unchanged, such as reading a deleted row's current
                    ' version.
                    Return CType(Me(Me.tablespCalcAgentBaseComm.CommAmountColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    ' The message says DBNull because a null field is the case the catch is
                    ' written for. Callers that want to avoid the exception should call
                    ' IsCommAmountNull first; a null check costs less than catching the exception.
                    Throw New Global.System.Data.StrongTypingException("The value for column 'CommAmount' in table 'spCalcAgentBaseComm' is DBNull.", e)
                End Try
            End Get
            Set
                ' The Decimal is boxed and written through the indexer, which checks it against
                ' the column's data type and records it in the row's current version. This setter
                ' has no null path, so use SetCommAmountNull to clear the amount.
                Me(Me.tablespCalcAgentBaseComm.CommAmountColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function IsCommAmountNull() As Boolean
            ' This returns True only when the stored field is DBNull. A CommAmount of zero is a
            ' real value and returns False, so 0 and null stay distinguishable.
            Return Me.IsNull(Me.tablespCalcAgentBaseComm.CommAmountColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub SetCommAmountNull()
            ' After this call the CommAmount getter throws StrongTypingException until a Decimal
            ' is assigned again.
            Me(Me.tablespCalcAgentBaseComm.CommAmountColumn) = Global.System.Convert.DBNull
        End Sub
    End Class
    
    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    Public Class _AgentPaymentTrnRow
        Inherits Global.System.Data.DataRow
        
        ''' <summary>
        ''' This field caches the owning _AgentPaymentTrnDataTable. All eighteen accessors below
        ''' reach their columns through it, so a row must always belong to that table type.
        ''' </summary>
        Private table_AgentPaymentTrn As _AgentPaymentTrnDataTable
        
        ''' <summary>
        ''' This follows the same construction rule as the other rows: the table supplies the
        ''' builder, and the row keeps a typed reference to that table.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            ' If this cast fails, every later accessor would have no table to read from. The
            ' failure therefore happens here, at construction, rather than on first property
            ' access.
            Me.table_AgentPaymentTrn = CType(Me.Table,_AgentPaymentTrnDataTable)
        End Sub
        
        ''' <summary>
        ''' No Try/Catch guards this getter. If the field holds DBNull, CType to String throws
        ''' InvalidCastException directly. This row type has no Is...Null helpers, so a null value
        ''' cannot be tested through the typed API first.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property qTranID() As String
            Get
                Return CType(Me(Me.table_AgentPaymentTrn.qTranIDColumn),String)
            End Get
            Set
                Me(Me.table_AgentPaymentTrn.qTranIDColumn) = value
            End Set
        End Property
        
        ''' <summary>
        ''' Date columns unbox a stored DateTime. Converting DBNull to Date throws
        ''' InvalidCastException, and there is no null helper to avoid that.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property qProcessDate() As Date
            Get
                Return CType(Me(Me.table_AgentPaymentTrn.qProcessDateColumn),Date)
            End Get
            Set
                Me(Me.table_AgentPaymentTrn.qProcessDateColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property qAgentCode() As String
            Get
                Return CType(Me(Me.table_AgentPaymentTrn.qAgentCodeColumn),String)
            End Get
            Set
                Me(Me.table_AgentPaymentTrn.qAgentCodeColumn) = value
            End Set
        End Property
        
        ''' <summary>
        ''' CloseDate is a separate Date column from qProcessDate and PaymentDate. The row keeps no
        ''' ordering rule between these dates, so any order is possible, such as a CloseDate that is
        ''' earlier than the PaymentDate.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property CloseDate() As Date
            Get
                Return CType(Me(Me.table_AgentPaymentTrn.CloseDateColumn),Date)
            End Get
            Set
                Me(Me.table_AgentPaymentTrn.CloseDateColumn) = value
            End Set
        End Property
        
        ''' <summary>
        ''' Amount, Tax and NetAmount are independent columns. The row stores each one exactly as
        ''' assigned and never derives one from the others. For example, setting Amount to 100 and
        ''' Tax to 6 leaves NetAmount at whatever was last written until the caller sets it too.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property Amount() As Decimal
            Get
                Return CType(Me(Me.table_AgentPaymentTrn.AmountColumn),Decimal)
            End Get
            Set
                Me(Me.table_AgentPaymentTrn.AmountColumn) = value
            End Set
        End Property
        
        ''' <summary>
        ''' Tax is a Decimal like Amount. Both are stored without rounding by the row, so the scale
        ''' of the stored value depends only on what the caller assigns and on the column
        ''' definition.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property Tax() As Decimal
            Get
                Return CType(Me(Me.table_AgentPaymentTrn.TaxColumn),Decimal)
            End Get
            Set
                Me(Me.table_AgentPaymentTrn.TaxColumn) = value
            End Set
        End Property
        
        ''' <summary>
        ''' TaxRate is a Double while Amount and Tax are Decimal. Code computing Tax from Amount and
        ''' TaxRate must convert between the two types. A rate such as 0.06 held as a Double is a
        ''' binary approximation, so converting the product back to Decimal can differ slightly from
        ''' exact decimal arithmetic.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property TaxRate() As Double
            Get
                Return CType(Me(Me.table_AgentPaymentTrn.TaxRateColumn),Double)
            End Get
            Set
                Me(Me.table_AgentPaymentTrn.TaxRateColumn) = value
            End Set
        End Property
        
        ''' <summary>
        ''' NetAmount is read and written independently of Amount and Tax. Updating Amount
        ''' afterwards leaves NetAmount unchanged and possibly inconsistent until it is assigned
        ''' again.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property NetAmount() As Decimal
            Get
                Return CType(Me(Me.table_AgentPaymentTrn.NetAmountColumn),Decimal)
            End Get
            Set
                Me(Me.table_AgentPaymentTrn.NetAmountColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property PaymentDate() As Date
            Get
                Return CType(Me(Me.table_AgentPaymentTrn.PaymentDateColumn),Date)
            End Get
            Set
                Me(Me.table_AgentPaymentTrn.PaymentDateColumn) = value
            End Set
        End Property
        
        ''' <summary>
        ''' ReversalDate is converted with CType to Date like the other dates. A row whose
        ''' ReversalDate field is DBNull throws InvalidCastException on read, regardless of what
        ''' ReversalFlag holds.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property ReversalDate() As Date
            Get
                Return CType(Me(Me.table_AgentPaymentTrn.ReversalDateColumn),Date)
            End Get
            Set
                Me(Me.table_AgentPaymentTrn.ReversalDateColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property PaymentRef() As String
            Get
                Return CType(Me(Me.table_AgentPaymentTrn.PaymentRefColumn),String)
            End Get
            Set
                Me(Me.table_AgentPaymentTrn.PaymentRefColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property VoucherNo() As String
            Get
                Return CType(Me(Me.table_AgentPaymentTrn.VoucherNoColumn),String)
            End Get
            Set
                Me(Me.table_AgentPaymentTrn.VoucherNoColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property Currency() As String
            Get
                Return CType(Me(Me.table_AgentPaymentTrn.CurrencyColumn),String)
            End Get
            Set
                Me(Me.table_AgentPaymentTrn.CurrencyColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property qBankAccount() As String
            Get
                Return CType(Me(Me.table_AgentPaymentTrn.qBankAccountColumn),String)
            End Get
            Set
                Me(Me.table_AgentPaymentTrn.qBankAccountColumn) = value
            End Set
        End Property
        
        ''' <summary>
        ''' The value is stored as Short (Int16). The setter takes a Short, so a caller holding an
        ''' Integer must narrow it first, and values outside -32768 to 32767 overflow at that
        ''' conversion before reaching the row.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property ReversalFlag() As Short
            Get
                ' CType to Short also converts a wider numeric type if the column holds one. A
                ' stored value outside the Short range raises OverflowException here rather than
                ' InvalidCastException.
                Return CType(Me(Me.table_AgentPaymentTrn.ReversalFlagColumn),Short)
            End Get
            Set
                Me(Me.table_AgentPaymentTrn.ReversalFlagColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property KeyInBy() As String
            Get
                ' KeyInBy is a plain String column with no length or format checks in the row. Any
                ' limit comes from the table's column definition, such as MaxLength, which the
                ' DataTable enforces when the value is set.
                Return CType(Me(Me.table_AgentPaymentTrn.KeyInByColumn),String)
            End Get
            Set
                Me(Me.table_AgentPaymentTrn.KeyInByColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property KeyInDate() As Date
            Get
                Return CType(Me(Me.table_AgentPaymentTrn.KeyInDateColumn),Date)
            End Get
            Set
                Me(Me.table_AgentPaymentTrn.KeyInDateColumn) = value
            End Set
        End Property
        
        ''' <summary>
        ''' CoBankAccount and qBankAccount are two separate String columns. Writing one never
        ''' updates the other.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property CoBankAccount() As String
            Get
                Return CType(Me(Me.table_AgentPaymentTrn.CoBankAccountColumn),String)
            End Get
            Set
                Me(Me.table_AgentPaymentTrn.CoBankAccountColumn) = value
            End Set
        End Property
    End Class
    
    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    Public Class LorvoVexPaymentSettlementTrnRow
        Inherits Global.System.Data.DataRow
        
        ''' <summary>
        ''' This field holds the owning settlement table, used by all nineteen accessors in this
        ''' class. It is set once in the constructor and never reassigned.
        ''' </summary>
        Private tableLorvoVexPaymentSettlementTrn As LorvoVexPaymentSettlementTrnDataTable
        
        ''' <summary>
        ''' Only the table's row factory calls this constructor, passing its own DataRowBuilder. The
        ''' row exists detached until it is added to the table's Rows collection.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            ' The cast ties the row to LorvoVexPaymentSettlementTrnDataTable. It throws
            ' InvalidCastException if the builder belongs to a different table.
            Me.tableLorvoVexPaymentSettlementTrn = CType(Me.Table,LorvoVexPaymentSettlementTrnDataTable)
        End Sub
        
        ''' <summary>
        ''' None of the string getters in this class guard against DBNull. A null field makes CType
        ''' to String throw InvalidCastException, so callers reading possibly null data must check
        ''' the untyped field first.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property qPaymentID() As String
            Get
                Return CType(Me(Me.tableLorvoVexPaymentSettlementTrn.qPaymentIDColumn),String)
            End Get
            Set
                Me(Me.tableLorvoVexPaymentSettlementTrn.qPaymentIDColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property qBatchID() As String
            Get
                Return CType(Me(Me.tableLorvoVexPaymentSettlementTrn.qBatchIDColumn),String)
            End Get
            Set
                Me(Me.tableLorvoVexPaymentSettlementTrn.qBatchIDColumn) = value
            End Set
        End Property
        
        ''' <summary>
        ''' qTranID appears both here and in _AgentPaymentTrnRow, but each property reads its own
        ''' table's column. Neither row links to or validates against the other.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property qTranID() As String
            Get
                Return CType(Me(Me.tableLorvoVexPaymentSettlementTrn.qTranIDColumn),String)
            End Get
            Set
                Me(Me.tableLorvoVexPaymentSettlementTrn.qTranIDColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property ReferenceNo() As String
            Get
                Return CType(Me(Me.tableLorvoVexPaymentSettlementTrn.ReferenceNoColumn),String)
            End Get
            Set
                Me(Me.tableLorvoVexPaymentSettlementTrn.ReferenceNoColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property qFundCode() As String
            Get
                Return CType(Me(Me.tableLorvoVexPaymentSettlementTrn.qFundCodeColumn),String)
            End Get
            Set
                Me(Me.tableLorvoVexPaymentSettlementTrn.qFundCodeColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property BeneficiaryID() As String
            Get
                Return CType(Me(Me.tableLorvoVexPaymentSettlementTrn.BeneficiaryIDColumn),String)
            End Get
            Set
                Me(Me.tableLorvoVexPaymentSettlementTrn.BeneficiaryIDColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property BeneficiaryName() As String
            Get
                Return CType(Me(Me.tableLorvoVexPaymentSettlementTrn.BeneficiaryNameColumn),String)
            End Get
            Set
                Me(Me.tableLorvoVexPaymentSettlementTrn.BeneficiaryNameColumn) = value
            End Set
        End Property
        
        ''' <summary>
        ''' BeneficiaryBankAcc is stored as a String, so leading zeros and separators are kept
        ''' exactly as written. The row performs no account-number validation.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property BeneficiaryBankAcc() As String
            Get
                Return CType(Me(Me.tableLorvoVexPaymentSettlementTrn.BeneficiaryBankAccColumn),String)
            End Get
            Set
                Me(Me.tableLorvoVexPaymentSettlementTrn.BeneficiaryBankAccColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property qCPCode() As String
            Get
                Return CType(Me(Me.tableLorvoVexPaymentSettlementTrn.qCPCodeColumn),String)
            End Get
            Set
                Me(Me.tableLorvoVexPaymentSettlementTrn.qCPCodeColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property BICCode() As String
            Get
                Return CType(Me(Me.tableLorvoVexPaymentSettlementTrn.BICCodeColumn),String)
            End Get
            Set
                Me(Me.tableLorvoVexPaymentSettlementTrn.BICCodeColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property qCurrencyCode() As String
            Get
                Return CType(Me(Me.tableLorvoVexPaymentSettlementTrn.qCurrencyCodeColumn),String)
            End Get
            Set
                Me(Me.tableLorvoVexPaymentSettlementTrn.qCurrencyCodeColumn) = value
            End Set
        End Property
        
        ''' <summary>
        ''' Amount is a Decimal and has no null helper. The setter accepts any Decimal, including
        ''' zero and negative values, because the row itself applies no range check.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property Amount() As Decimal
            Get
                Return CType(Me(Me.tableLorvoVexPaymentSettlementTrn.AmountColumn),Decimal)
            End Get
            Set
                Me(Me.tableLorvoVexPaymentSettlementTrn.AmountColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property PaymentType() As String
            Get
                Return CType(Me(Me.tableLorvoVexPaymentSettlementTrn.PaymentTypeColumn),String)
            End Get
            Set
                Me(Me.tableLorvoVexPaymentSettlementTrn.PaymentTypeColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property PaymentNo() As String
            Get
                Return CType(Me(Me.tableLorvoVexPaymentSettlementTrn.PaymentNoColumn),String)
            End Get
            Set
                Me(Me.tableLorvoVexPaymentSettlementTrn.PaymentNoColumn) = value
            End Set
        End Property
        
        ''' <summary>
        ''' Status is free text as far as the row is concerned. No set of allowed values is enforced
        ''' here, so comparisons by callers must match the exact stored strings, including case.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property Status() As String
            Get
                Return CType(Me(Me.tableLorvoVexPaymentSettlementTrn.StatusColumn),String)
            End Get
            Set
                Me(Me.tableLorvoVexPaymentSettlementTrn.StatusColumn) = value
            End Set
        End Property
        
        ''' <summary>
        ''' UploadDate and PaymentDate are independent Date columns. Setting one does not change the
        ''' other, and the row does not check their relative order.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property UploadDate() As Date
            Get
                Return CType(Me(Me.tableLorvoVexPaymentSettlementTrn.UploadDateColumn),Date)
            End Get
            Set
                Me(Me.tableLorvoVexPaymentSettlementTrn.UploadDateColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property PaymentDate() As Date
            Get
                Return CType(Me(Me.tableLorvoVexPaymentSettlementTrn.PaymentDateColumn),Date)
            End Get
            Set
                Me(Me.tableLorvoVexPaymentSettlementTrn.PaymentDateColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property KeyInBy() As String
            Get
                Return CType(Me(Me.tableLorvoVexPaymentSettlementTrn.KeyInByColumn),String)
            End Get
            Set
                Me(Me.tableLorvoVexPaymentSettlementTrn.KeyInByColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property KeyInDate() As Date
            Get
                Return CType(Me(Me.tableLorvoVexPaymentSettlementTrn.KeyInDateColumn),Date)
            End Get
            Set
                Me(Me.tableLorvoVexPaymentSettlementTrn.KeyInDateColumn) = value
            End Set
        End Property
        
        ''' <summary>
        ''' DebittingBankAcc is stored exactly as assigned, using the column name as it stands.
        ''' Renaming the property would not rename the underlying column it reads.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property DebittingBankAcc() As String
            Get
                Return CType(Me(Me.tableLorvoVexPaymentSettlementTrn.DebittingBankAccColumn),String)
            End Get
            Set
                Me(Me.tableLorvoVexPaymentSettlementTrn.DebittingBankAccColumn) = value
            End Set
        End Property
    End Class
    
    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    Partial Public Class _AgentChargeCodeCalsavoRow
        Inherits Global.System.Data.DataRow
        
        ''' <summary>
        ''' This field holds the owning charge-code table, through which every tier accessor below
        ''' finds its column. It is assigned once in the constructor.
        ''' </summary>
        Private table_AgentChargeCodeCalsavo As _AgentChargeCodeCalsavoDataTable
        
        ''' <summary>
        ''' This uses the same builder-only construction as the other row classes, so charge-code
        ''' rows are created only through their table.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            ' If the row's table is not an _AgentChargeCodeCalsavoDataTable, this cast throws
            ' InvalidCastException, and no property could then be used.
            Me.table_AgentChargeCodeCalsavo = CType(Me.Table,_AgentChargeCodeCalsavoDataTable)
        End Sub
        
        ''' <summary>
        ''' qChargeCode is a String getter with no DBNull guard. A null code raises
        ''' InvalidCastException on read.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property qChargeCode() As String
            Get
                Return CType(Me(Me.table_AgentChargeCodeCalsavo.qChargeCodeColumn),String)
            End Get
            Set
                Me(Me.table_AgentChargeCodeCalsavo.qChargeCodeColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property Description() As String
            Get
                Return CType(Me(Me.table_AgentChargeCodeCalsavo.DescriptionColumn),String)
            End Get
            Set
                Me(Me.table_AgentChargeCodeCalsavo.DescriptionColumn) = value
            End Set
        End Property
        
        ''' <summary>
        ''' Maximum and Minimum are Doubles while the fixed and threshold amounts are Decimals.
        ''' Comparing a Decimal amount against these bounds needs a conversion, and large Decimal
        ''' values can lose precision when converted to Double.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property Maximum() As Double
            Get
                Return CType(Me(Me.table_AgentChargeCodeCalsavo.MaximumColumn),Double)
            End Get
            Set
                Me(Me.table_AgentChargeCodeCalsavo.MaximumColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property Minimum() As Double
            Get
                Return CType(Me(Me.table_AgentChargeCodeCalsavo.MinimumColumn),Double)
            End Get
            Set
                Me(Me.table_AgentChargeCodeCalsavo.MinimumColumn) = value
            End Set
        End Property
        
        ''' <summary>
        ''' The tier fields are grouped by number: FixAmt1, ThresholdAmt1 and ChargeRate1 form tier
        ''' 1, and tier 2 follows the same pattern. The row only stores these values and performs no
        ''' charge calculation.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property FixAmt1() As Decimal
            Get
                Return CType(Me(Me.table_AgentChargeCodeCalsavo.FixAmt1Column),Decimal)
            End Get
            Set
                Me(Me.table_AgentChargeCodeCalsavo.FixAmt1Column) = value
            End Set
        End Property
        
        ''' <summary>
        ''' The row does not enforce any ordering between thresholds. For example, ThresholdAmt1 may
        ''' be set higher than ThresholdAmt2 without error, so any ordering rule must be checked by
        ''' code that reads the tiers.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property ThresholdAmt1() As Decimal
            Get
                Return CType(Me(Me.table_AgentChargeCodeCalsavo.ThresholdAmt1Column),Decimal)
            End Get
            Set
                Me(Me.table_AgentChargeCodeCalsavo.ThresholdAmt1Column) = value
            End Set
        End Property
        
        ''' <summary>
        ''' ChargeRate1 is a Double and is not tied to FixAmt1 or ThresholdAmt1 by the row. Each of
        ''' the three can be set independently, and none is recomputed when another changes.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property ChargeRate1() As Double
            Get
                Return CType(Me(Me.table_AgentChargeCodeCalsavo.ChargeRate1Column),Double)
            End Get
            Set
                Me(Me.table_AgentChargeCodeCalsavo.ChargeRate1Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property FixAmt2() As Decimal
            Get
                Return CType(Me(Me.table_AgentChargeCodeCalsavo.FixAmt2Column),Decimal)
            End Get
            Set
                Me(Me.table_AgentChargeCodeCalsavo.FixAmt2Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property ThresholdAmt2() As Decimal
            Get
                Return CType(Me(Me.table_AgentChargeCodeCalsavo.ThresholdAmt2Column),Decimal)
            End Get
            Set
                Me(Me.table_AgentChargeCodeCalsavo.ThresholdAmt2Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property ChargeRate2() As Double
            Get
                Return CType(Me(Me.table_AgentChargeCodeCalsavo.ChargeRate2Column),Double)
            End Get
            Set
                Me(Me.table_AgentChargeCodeCalsavo.ChargeRate2Column) = value
            End Set
        End Property
        
        ''' <summary>
        ''' FixAmt3 is a Decimal read with an unguarded CType, like the earlier fixed amounts. A
        ''' DBNull value throws InvalidCastException.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property FixAmt3() As Decimal
            Get
                Return CType(Me(Me.table_AgentChargeCodeCalsavo.FixAmt3Column),Decimal)
            End Get
            Set
                Me(Me.table_AgentChargeCodeCalsavo.FixAmt3Column) = value
            End Set
        End Property
        
        ''' <summary>
        ''' ThresholdAmt3 is stored without reference to Minimum or Maximum. A threshold outside
        ''' those bounds is accepted as assigned.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property ThresholdAmt3() As Decimal
            Get
                Return CType(Me(Me.table_AgentChargeCodeCalsavo.ThresholdAmt3Column),Decimal)
            End Get
            Set
                Me(Me.table_AgentChargeCodeCalsavo.ThresholdAmt3Column) = value
            End Set
        End Property
        
    End Class
    
End Class
End Namespace
