Option Strict Off
Option Explicit On

Imports System
Imports System.Data
Imports System.Diagnostics
Imports System.Xml.Serialization

Namespace RS_Lodgement
    
    Partial Public Class DsProAgyBo
        Inherits DataSet
        
        Partial Public Class spGetAgentOvrPaymentDetailsRow
            Inherits DataRow
            
            ''' <summary>
            ''' Rates are Double, so binary rounding applies: 0.1 + 0.2 gives 0.30000000000000004,
            ''' not 0.3. Under Option Strict Off, a Double times a Decimal yields a Double, which is
            ''' narrowed silently when assigned back to a Decimal property.
            ''' </summary>
            <DebuggerNonUserCodeAttribute(),  _
             CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Property AgencySharingRate As Double
                Get
                    ' CType of DBNull to Double throws a plain InvalidCastException here, not the
                    ' StrongTypingException that the nullable columns raise. This row also offers
                    ' no null check for this column.
                    Return CType(Me(Me.tablespGetAgentOvrPaymentDetails.AgencySharingRateColumn),Double)
                End Get
                Set
                    ' Writing through the indexer marks an Unchanged row as Modified. The value
                    ' before the change stays readable as the Original version until
                    ' AcceptChanges.
                    Me(Me.tablespGetAgentOvrPaymentDetails.AgencySharingRateColumn) = value
                End Set
            End Property
            
            ''' <summary>
            ''' OverrideRate is read and written like AgencySharingRate, and the table has no
            ''' null-check pair for it. DebuggerNonUserCodeAttribute makes a debugger with Just My
            ''' Code step over this accessor rather than into it.
            ''' </summary>
            <DebuggerNonUserCodeAttribute(),  _
             CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Property OverrideRate As Double
                Get
                    ' The indexer returns Object. With Option Strict Off, CType converts it to
                    ' Double at run time, so a stored value of another numeric type comes back as
                    ' a Double rather than failing.
                    Return CType(Me(Me.tablespGetAgentOvrPaymentDetails.OverrideRateColumn),Double)
                End Get
                Set
                    ' The value is boxed as a Double before it reaches the row. The table's
                    ' ColumnChanging and ColumnChanged events fire around the write, so a handler
                    ' there can see a value such as 0.25 and can throw to stop it.
                    Me(Me.tablespGetAgentOvrPaymentDetails.OverrideRateColumn) = value
                End Set
            End Property
            
            ''' <summary>
            ''' Money columns are Decimal, which holds decimal fractions exactly, so 10.10 + 0.05 is
            ''' exactly 10.15.
            ''' </summary>
            <DebuggerNonUserCodeAttribute(),  _
             CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Property OverrideComm As Decimal
                Get
                    ' The indexer reads the row's default version. On a row marked Deleted, that
                    ' read throws DeletedRowInaccessibleException before the cast to Decimal is
                    ' ever reached.
                    Return CType(Me(Me.tablespGetAgentOvrPaymentDetails.OverrideCommColumn),Decimal)
                End Get
                Set
                    ' Between BeginEdit and EndEdit, this write goes to the Proposed version and
                    ' becomes Current only on EndEdit. CancelEdit throws the new amount away.
                    Me(Me.tablespGetAgentOvrPaymentDetails.OverrideCommColumn) = value
                End Set
            End Property
            
            ''' <summary>
            ''' OverrideCommTax is also a money column with no null handling. Its getter has no Try
            ''' and no Is or Set null pair exists for it, so the column must hold a value before
            ''' anyone reads it.
            ''' </summary>
            <DebuggerNonUserCodeAttribute(),  _
             CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Property OverrideCommTax As Decimal
                Get
                    ' Decimal keeps 28 to 29 significant digits. An amount stored as 1234.5678
                    ' therefore reads back as exactly 1234.5678, with no binary rounding as the
                    ' Double rates have.
                    Return CType(Me(Me.tablespGetAgentOvrPaymentDetails.OverrideCommTaxColumn),Decimal)
                End Get
                Set
                    Me(Me.tablespGetAgentOvrPaymentDetails.OverrideCommTaxColumn) = value
                End Set
            End Property
            
            ''' <summary>
            ''' OverrideCommIncTax is the nullable money column of this group. Pair reads of it with
            ''' IsOverrideCommIncTaxNull, and clear it with SetOverrideCommIncTaxNull rather than
            ''' through this setter.
            ''' </summary>
            <DebuggerNonUserCodeAttribute(),  _
             CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Property OverrideCommIncTax As Decimal
                Get
                    ' The Catch takes only InvalidCastException. A DeletedRowInaccessibleException
                    ' raised by the indexer on a deleted row passes through unchanged and is not
                    ' turned into a StrongTypingException.
                    Try 
                        ' When the column holds DBNull, CType throws InvalidCastException. It is
                        ' rethrown as StrongTypingException with the original kept as the inner
                        ' exception. Call IsOverrideCommIncTaxNull first to avoid it.
                        Return CType(Me(Me.tablespGetAgentOvrPaymentDetails.OverrideCommIncTaxColumn),Decimal)
                    Catch e As InvalidCastException
                        ' The message names the column and table as literal text, so it has to be
                        ' changed by hand if either is renamed.
                        Throw New StrongTypingException("The value for column 'OverrideCommIncTax' in table 'spGetAgentOvrPaymentDetails' i"& _ 
                                "s DBNull.", e)
                    End Try
                End Get
                Set
                    ' Assigning Nothing to this Decimal property stores 0, not DBNull. Use
                    ' SetOverrideCommIncTaxNull to clear it.
                    Me(Me.tablespGetAgentOvrPaymentDetails.OverrideCommIncTaxColumn) = value
                End Set
            End Property
            
            ''' <summary>
            ''' PaymentID has no typed null test. Where DBNull is possible, call the row's own
            ''' IsNull with PaymentIDColumn before reading this property.
            ''' </summary>
            <DebuggerNonUserCodeAttribute(),  _
             CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Property PaymentID As String
                Get
                    ' Read without a Try, so a DBNull PaymentID surfaces as a plain
                    ' InvalidCastException. This row has no IsPaymentIDNull.
                    Return CType(Me(Me.tablespGetAgentOvrPaymentDetails.PaymentIDColumn),String)
                End Get
                Set
                    ' An assignment here on an Unchanged row moves it to Modified. The row's
                    ' earlier PaymentID stays readable as the Original version until
                    ' AcceptChanges.
                    Me(Me.tablespGetAgentOvrPaymentDetails.PaymentIDColumn) = value
                End Set
            End Property
            
            ''' <summary>
            ''' The getter narrows the stored value to Short. If the column held a wider integer
            ''' such as 40000, Conversions would throw OverflowException rather than wrap the number
            ''' round.
            ''' </summary>
            <DebuggerNonUserCodeAttribute(),  _
             CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Property PaymentFlag As Short
                Get
                    ' The setter takes a Short, so only values from -32768 to 32767 can be written
                    ' through it.
                    Return CType(Me(Me.tablespGetAgentOvrPaymentDetails.PaymentFlagColumn),Short)
                End Get
                Set
                    ' The Short is boxed and handed to the row as it is. The setter checks nothing
                    ' itself, so any Short value, negatives included, reaches the column.
                    Me(Me.tablespGetAgentOvrPaymentDetails.PaymentFlagColumn) = value
                End Set
            End Property
            
            ''' <summary>
            ''' qFundCode is a non-nullable string read with a plain CType. An empty string is a
            ''' real value and comes back unchanged, while DBNull throws InvalidCastException.
            ''' </summary>
            <DebuggerNonUserCodeAttribute(),  _
             CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Property qFundCode As String
                Get
                    ' No Try here, so a DBNull value surfaces as InvalidCastException, not
                    ' StrongTypingException. Callers that catch only StrongTypingException will
                    ' miss it.
                    Return CType(Me(Me.tablespGetAgentOvrPaymentDetails.qFundCodeColumn),String)
                End Get
                Set
                    Me(Me.tablespGetAgentOvrPaymentDetails.qFundCodeColumn) = value
                End Set
            End Property
            
            ''' <summary>
            ''' FundName is nullable. The getter wraps DBNull failures, and IsFundNameNull and
            ''' SetFundNameNull further down are its null-handling pair.
            ''' </summary>
            <DebuggerNonUserCodeAttribute(),  _
             CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Property FundName As String
                Get
                    Try 
                        Return CType(Me(Me.tablespGetAgentOvrPaymentDetails.FundNameColumn),String)
                    Catch e As InvalidCastException
                        ' The table and column names in this message are fixed literal text. They
                        ' do not follow a renamed column on their own.
                        Throw New StrongTypingException("The value for column 'FundName' in table 'spGetAgentOvrPaymentDetails' is DBNull.",  _
                                e)
                    End Try
                End Get
                Set
                    ' After SetFundNameNull, assigning a real string here restores normal reads.
                    ' IsFundNameNull then returns False again.
                    Me(Me.tablespGetAgentOvrPaymentDetails.FundNameColumn) = value
                End Set
            End Property
            
            ''' <summary>
            ''' CommAssetClassDesc is a nullable string that follows the same pattern as FundName.
            ''' Test it first with IsCommAssetClassDescNull.
            ''' </summary>
            <DebuggerNonUserCodeAttribute(),  _
             CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Property CommAssetClassDesc As String
                Get
                    Try 
                        Return CType(Me(Me.tablespGetAgentOvrPaymentDetails.CommAssetClassDescColumn),String)
                    Catch e As InvalidCastException
                        ' The & joins two literal halves into one message when the code compiles.
                        ' Where the string is split has no effect on the text that gets thrown.
                        Throw New StrongTypingException("The value for column 'CommAssetClassDesc' in table 'spGetAgentOvrPaymentDetails' i"& _ 
                                "s DBNull.", e)
                    End Try
                End Get
                Set
                    Me(Me.tablespGetAgentOvrPaymentDetails.CommAssetClassDescColumn) = value
                End Set
            End Property
            
            ''' <summary>
            ''' ExternalFlag is a Short with no null handling, like PaymentFlag. Each setter writes
            ''' only its own column, so setting one flag leaves the other as it was.
            ''' </summary>
            <DebuggerNonUserCodeAttribute(),  _
             CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Property ExternalFlag As Short
                Get
                    ' A DBNull ExternalFlag gives a plain InvalidCastException here, because this
                    ' getter has no Try to wrap it.
                    Return CType(Me(Me.tablespGetAgentOvrPaymentDetails.ExternalFlagColumn),Short)
                End Get
                Set
                    Me(Me.tablespGetAgentOvrPaymentDetails.ExternalFlagColumn) = value
                End Set
            End Property
            
            ''' <summary>
            ''' ReferenceNo is a nullable string. IsReferenceNoNull lets callers tell a missing
            ''' reference from an empty one, which reads back as an empty string.
            ''' </summary>
            <DebuggerNonUserCodeAttribute(),  _
             CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Property ReferenceNo As String
                Get
                    Try 
                        Return CType(Me(Me.tablespGetAgentOvrPaymentDetails.ReferenceNoColumn),String)
                    Catch e As InvalidCastException
                        Throw New StrongTypingException("The value for column 'ReferenceNo' in table 'spGetAgentOvrPaymentDetails' is DBNull"& _ 
                                ".", e)
                    End Try
                End Get
                Set
                    ' Writing Nothing here does not clear the column the way SetReferenceNoNull
                    ' does. Use that method when DBNull is wanted.
                    Me(Me.tablespGetAgentOvrPaymentDetails.ReferenceNoColumn) = value
                End Set
            End Property
            
            ''' <summary>
            ''' qStockCode is read without a Try and has no null pair, just as qFundCode does. It
            ''' must hold a value before it is read.
            ''' </summary>
            <DebuggerNonUserCodeAttribute(),  _
             CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Property qStockCode As String
                Get
                    Return CType(Me(Me.tablespGetAgentOvrPaymentDetails.qStockCodeColumn),String)
                End Get
                Set
                    Me(Me.tablespGetAgentOvrPaymentDetails.qStockCodeColumn) = value
                End Set
            End Property
            
            ''' <summary>
            ''' StockName is a nullable string. Guard each read with IsStockNameNull, because the
            ''' getter throws StrongTypingException on DBNull.
            ''' </summary>
            <DebuggerNonUserCodeAttribute(),  _
             CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Property StockName As String
                Get
                    Try 
                        ' The column is indexed first and the value cast after. Only a failure in
                        ' that cast is turned into StrongTypingException.
                        Return CType(Me(Me.tablespGetAgentOvrPaymentDetails.StockNameColumn),String)
                    Catch e As InvalidCastException
                        Throw New StrongTypingException("The value for column 'StockName' in table 'spGetAgentOvrPaymentDetails' is DBNull.",  _
                                e)
                    End Try
                End Get
                Set
                    Me(Me.tablespGetAgentOvrPaymentDetails.StockNameColumn) = value
                End Set
            End Property
            
            ''' <summary>
            ''' Unlike qFundCode and qStockCode, this q-prefixed column is guarded against DBNull
            ''' and has an IsqCPCodeNull test.
            ''' </summary>
            <DebuggerNonUserCodeAttribute(),  _
             CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Property qCPCode As String
                Get
                    Try 
                        Return CType(Me(Me.tablespGetAgentOvrPaymentDetails.qCPCodeColumn),String)
                    Catch e As InvalidCastException
                        Throw New StrongTypingException("The value for column 'qCPCode' in table 'spGetAgentOvrPaymentDetails' is DBNull.", e)
                    End Try
                End Get
                Set
                    Me(Me.tablespGetAgentOvrPaymentDetails.qCPCodeColumn) = value
                End Set
            End Property
            
            ''' <summary>
            ''' CPName is a nullable string. It is paired with IsCPNameNull and SetCPNameNull
            ''' further down.
            ''' </summary>
            <DebuggerNonUserCodeAttribute(),  _
             CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Property CPName As String
                Get
                    Try 
                        Return CType(Me(Me.tablespGetAgentOvrPaymentDetails.CPNameColumn),String)
                    Catch e As InvalidCastException
                        Throw New StrongTypingException("The value for column 'CPName' in table 'spGetAgentOvrPaymentDetails' is DBNull.", e)
                    End Try
                End Get
                Set
                    Me(Me.tablespGetAgentOvrPaymentDetails.CPNameColumn) = value
                End Set
            End Property
            
            ''' <summary>
            ''' UploadFileName is a nullable string that the row only stores. Nothing in this
            ''' accessor opens or checks a file.
            ''' </summary>
            <DebuggerNonUserCodeAttribute(),  _
             CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Property UploadFileName As String
                Get
                    Try 
                        Return CType(Me(Me.tablespGetAgentOvrPaymentDetails.UploadFileNameColumn),String)
                    Catch e As InvalidCastException
                        Throw New StrongTypingException("The value for column 'UploadFileName' in table 'spGetAgentOvrPaymentDetails' is DBN"& _ 
                                "ull.", e)
                    End Try
                End Get
                Set
                    Me(Me.tablespGetAgentOvrPaymentDetails.UploadFileNameColumn) = value
                End Set
            End Property
            
            ''' <summary>
            ''' CommIncTax is a nullable Decimal. When rows are summed, each row needs
            ''' IsCommIncTaxNull checked before it is added, or the first DBNull stops the loop with
            ''' an exception.
            ''' </summary>
            <DebuggerNonUserCodeAttribute(),  _
             CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Property CommIncTax As Decimal
                Get
                    Try 
                        Return CType(Me(Me.tablespGetAgentOvrPaymentDetails.CommIncTaxColumn),Decimal)
                    Catch e As InvalidCastException
                        Throw New StrongTypingException("The value for column 'CommIncTax' in table 'spGetAgentOvrPaymentDetails' is DBNull"& _ 
                                ".", e)
                    End Try
                End Get
                Set
                    ' The Decimal is boxed and stored exactly. For example, 19.99 reads back as
                    ' 19.99 with no loss.
                    Me(Me.tablespGetAgentOvrPaymentDetails.CommIncTaxColumn) = value
                End Set
            End Property
            
            ''' <summary>
            ''' NetAgentRate is a nullable Double. The setter accepts any Double, NaN and the
            ''' infinities among them, since nothing in this accessor rejects those values.
            ''' </summary>
            <DebuggerNonUserCodeAttribute(),  _
             CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Property NetAgentRate As Double
                Get
                    Try 
                        ' Unlike AgencySharingRate and OverrideRate, this rate may be DBNull.
                        ' Check IsNetAgentRateNull before reading.
                        Return CType(Me(Me.tablespGetAgentOvrPaymentDetails.NetAgentRateColumn),Double)
                    Catch e As InvalidCastException
                        Throw New StrongTypingException("The value for column 'NetAgentRate' in table 'spGetAgentOvrPaymentDetails' is DBNull"& _ 
                                ".", e)
                    End Try
                End Get
                Set
                    Me(Me.tablespGetAgentOvrPaymentDetails.NetAgentRateColumn) = value
                End Set
            End Property
            
            ''' <summary>
            ''' BusinessType is a nullable string. Reads follow the same guarded Try pattern as the
            ''' other nullable strings in this row.
            ''' </summary>
            <DebuggerNonUserCodeAttribute(),  _
             CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Property BusinessType As String
                Get
                    Try 
                        Return CType(Me(Me.tablespGetAgentOvrPaymentDetails.BusinessTypeColumn),String)
                    Catch e As InvalidCastException
                        Throw New StrongTypingException("The value for column 'BusinessType' in table 'spGetAgentOvrPaymentDetails' is DBNul"& _ 
                                "l.", e)
                    End Try
                End Get
                Set
                    Me(Me.tablespGetAgentOvrPaymentDetails.BusinessTypeColumn) = value
                End Set
            End Property
            
            ''' <summary>
            ''' spUpdateOvrAgentPaymentIDNFlagRow has a column with this same name, but the two rows
            ''' sit in different tables. Setting one never changes the other.
            ''' </summary>
            <DebuggerNonUserCodeAttribute(),  _
             CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Property DebitBankAccNo As String
                Get
                    ' Unlike DebitBankAccNo on spUpdateOvrAgentPaymentIDNFlagRow, this getter has
                    ' no Try block. DBNull here gives InvalidCastException rather than
                    ' StrongTypingException.
                    Return CType(Me(Me.tablespGetAgentOvrPaymentDetails.DebitBankAccNoColumn),String)
                End Get
                Set
                    Me(Me.tablespGetAgentOvrPaymentDetails.DebitBankAccNoColumn) = value
                End Set
            End Property
            
            ''' <summary>
            ''' PaidStatus is a nullable string. IsPaidStatusNull tells "no status" apart from an
            ''' empty string, which reads back normally.
            ''' </summary>
            <DebuggerNonUserCodeAttribute(),  _
             CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Property PaidStatus As String
                Get
                    Try 
                        Return CType(Me(Me.tablespGetAgentOvrPaymentDetails.PaidStatusColumn),String)
                    Catch e As InvalidCastException
                        Throw New StrongTypingException("The value for column 'PaidStatus' in table 'spGetAgentOvrPaymentDetails' is DBNull"& _ 
                                ".", e)
                    End Try
                End Get
                Set
                    ' Assigning here raises the table's column-change events. A handler can see
                    ' the status before it is stored.
                    Me(Me.tablespGetAgentOvrPaymentDetails.PaidStatusColumn) = value
                End Set
            End Property
            
            ''' <summary>
            ''' The Is...Null and Set...Null pairs below cover the columns that may hold DBNull.
            ''' Test before reading the typed property, because its getter throws on DBNull.
            ''' </summary>
            <DebuggerNonUserCodeAttribute(),  _
             CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Function IsAgentNameNull() As Boolean
                ' Comparing the typed property to Nothing can't replace this test, since the
                ' getter throws before any comparison is made.
                Return Me.IsNull(Me.tablespGetAgentOvrPaymentDetails.AgentNameColumn)
            End Function
            
            ''' <summary>
            ''' SetAgentNameNull pairs with IsAgentNameNull. After this call, IsAgentNameNull
            ''' returns True until a value is written to the column again.
            ''' </summary>
            <DebuggerNonUserCodeAttribute(),  _
             CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Sub SetAgentNameNull()
                ' Writing DBNull counts as a change like any other assignment and marks the row
                ' Modified. Afterwards the typed getter throws until a real value is assigned.
                Me(Me.tablespGetAgentOvrPaymentDetails.AgentNameColumn) = System.Convert.DBNull
            End Sub
            
            ''' <summary>
            ''' This checks the row's default version. On a row marked Deleted, it throws
            ''' DeletedRowInaccessibleException instead of returning a Boolean.
            ''' </summary>
            <DebuggerNonUserCodeAttribute(),  _
             CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Function IsSubAgentNameNull() As Boolean
                Return Me.IsNull(Me.tablespGetAgentOvrPaymentDetails.SubAgentNameColumn)
            End Function
            
            ''' <summary>
            ''' Clearing through this method is the way to put DBNull into SubAgentName on purpose.
            ''' </summary>
            <DebuggerNonUserCodeAttribute(),  _
             CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Sub SetSubAgentNameNull()
                Me(Me.tablespGetAgentOvrPaymentDetails.SubAgentNameColumn) = System.Convert.DBNull
            End Sub
            
            ''' <summary>
            ''' IsCovenantCodeNull returns True only for DBNull. A column holding an empty string
            ''' returns False.
            ''' </summary>
            <DebuggerNonUserCodeAttribute(),  _
             CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Function IsCovenantCodeNull() As Boolean
                Return Me.IsNull(Me.tablespGetAgentOvrPaymentDetails.CovenantCodeColumn)
            End Function
            
            ''' <summary>
            ''' Like the other Set...Null methods, this writes DBNull through the indexer and marks
            ''' an Unchanged row as Modified.
            ''' </summary>
            <DebuggerNonUserCodeAttribute(),  _
             CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Sub SetCovenantCodeNull()
                Me(Me.tablespGetAgentOvrPaymentDetails.CovenantCodeColumn) = System.Convert.DBNull
            End Sub
            
            ''' <summary>
            ''' Test this before any code reads TotalSalesCommIncTax as a Decimal, since the value
            ''' may be missing.
            ''' </summary>
            <DebuggerNonUserCodeAttribute(),  _
             CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Function IsTotalSalesCommIncTaxNull() As Boolean
                Return Me.IsNull(Me.tablespGetAgentOvrPaymentDetails.TotalSalesCommIncTaxColumn)
            End Function
            
            ''' <summary>
            ''' After this call, IsTotalSalesCommIncTaxNull reports True, while the Original version
            ''' keeps the earlier amount until AcceptChanges.
            ''' </summary>
            <DebuggerNonUserCodeAttribute(),  _
             CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Sub SetTotalSalesCommIncTaxNull()
                Me(Me.tablespGetAgentOvrPaymentDetails.TotalSalesCommIncTaxColumn) = System.Convert.DBNull
            End Sub
            
            ''' <summary>
            ''' This test lets a sum over rows skip missing SubAgentSalesCommIncTax values instead
            ''' of throwing on them.
            ''' </summary>
            <DebuggerNonUserCodeAttribute(),  _
             CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Function IsSubAgentSalesCommIncTaxNull() As Boolean
                Return Me.IsNull(Me.tablespGetAgentOvrPaymentDetails.SubAgentSalesCommIncTaxColumn)
            End Function
            
            <DebuggerNonUserCodeAttribute(),  _
             CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Sub SetSubAgentSalesCommIncTaxNull()
                Me(Me.tablespGetAgentOvrPaymentDetails.SubAgentSalesCommIncTaxColumn) = System.Convert.DBNull
            End Sub
            
            ''' <summary>
            ''' For example, If Not row.IsOverrideCommIncTaxNull() Then total +=
            ''' row.OverrideCommIncTax adds only the rows that hold an amount.
            ''' </summary>
            <DebuggerNonUserCodeAttribute(),  _
             CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Function IsOverrideCommIncTaxNull() As Boolean
                Return Me.IsNull(Me.tablespGetAgentOvrPaymentDetails.OverrideCommIncTaxColumn)
            End Function
            
            ''' <summary>
            ''' Between BeginEdit and EndEdit, the DBNull goes to the Proposed version.
            ''' IsOverrideCommIncTaxNull reports True at once, while the Original still holds the
            ''' old amount.
            ''' </summary>
            <DebuggerNonUserCodeAttribute(),  _
             CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Sub SetOverrideCommIncTaxNull()
                ' This is the only accessor on the row that stores DBNull in this column, because
                ' the Decimal setter turns Nothing into 0.
                Me(Me.tablespGetAgentOvrPaymentDetails.OverrideCommIncTaxColumn) = System.Convert.DBNull
            End Sub
            
            ''' <summary>
            ''' Call this before reading FundName, whose getter throws StrongTypingException on
            ''' DBNull.
            ''' </summary>
            <DebuggerNonUserCodeAttribute(),  _
             CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Function IsFundNameNull() As Boolean
                Return Me.IsNull(Me.tablespGetAgentOvrPaymentDetails.FundNameColumn)
            End Function
            
            <DebuggerNonUserCodeAttribute(),  _
             CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Sub SetFundNameNull()
                Me(Me.tablespGetAgentOvrPaymentDetails.FundNameColumn) = System.Convert.DBNull
            End Sub
            
            <DebuggerNonUserCodeAttribute(),  _
             CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Function IsCommAssetClassDescNull() As Boolean
                Return Me.IsNull(Me.tablespGetAgentOvrPaymentDetails.CommAssetClassDescColumn)
            End Function
            
            <DebuggerNonUserCodeAttribute(),  _
             CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Sub SetCommAssetClassDescNull()
                Me(Me.tablespGetAgentOvrPaymentDetails.CommAssetClassDescColumn) = System.Convert.DBNull
            End Sub
            
            ''' <summary>
            ''' ReferenceNo reads are safe only after this returns False.
            ''' </summary>
            <DebuggerNonUserCodeAttribute(),  _
             CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Function IsReferenceNoNull() As Boolean
                Return Me.IsNull(Me.tablespGetAgentOvrPaymentDetails.ReferenceNoColumn)
            End Function
            
            <DebuggerNonUserCodeAttribute(),  _
             CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Sub SetReferenceNoNull()
                Me(Me.tablespGetAgentOvrPaymentDetails.ReferenceNoColumn) = System.Convert.DBNull
            End Sub
            
            ''' <summary>
            ''' IsStockNameNull is the test that guards the StockName getter.
            ''' </summary>
            <DebuggerNonUserCodeAttribute(),  _
             CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Function IsStockNameNull() As Boolean
                Return Me.IsNull(Me.tablespGetAgentOvrPaymentDetails.StockNameColumn)
            End Function
            
            <DebuggerNonUserCodeAttribute(),  _
             CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Sub SetStockNameNull()
                Me(Me.tablespGetAgentOvrPaymentDetails.StockNameColumn) = System.Convert.DBNull
            End Sub
            
            ''' <summary>
            ''' IsqCPCodeNull makes qCPCode the only q-prefixed column on this row that can be
            ''' checked for DBNull.
            ''' </summary>
            <DebuggerNonUserCodeAttribute(),  _
             CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Function IsqCPCodeNull() As Boolean
                Return Me.IsNull(Me.tablespGetAgentOvrPaymentDetails.qCPCodeColumn)
            End Function
            
            <DebuggerNonUserCodeAttribute(),  _
             CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Sub SetqCPCodeNull()
                Me(Me.tablespGetAgentOvrPaymentDetails.qCPCodeColumn) = System.Convert.DBNull
            End Sub
            
            <DebuggerNonUserCodeAttribute(),  _
             CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Function IsCPNameNull() As Boolean
                Return Me.IsNull(Me.tablespGetAgentOvrPaymentDetails.CPNameColumn)
            End Function
            
            <DebuggerNonUserCodeAttribute(),  _
             CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Sub SetCPNameNull()
                Me(Me.tablespGetAgentOvrPaymentDetails.CPNameColumn) = System.Convert.DBNull
            End Sub
            
            ''' <summary>
            ''' Call this before reading UploadFileName, whose getter throws StrongTypingException
            ''' on DBNull.
            ''' </summary>
            <DebuggerNonUserCodeAttribute(),  _
             CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Function IsUploadFileNameNull() As Boolean
                Return Me.IsNull(Me.tablespGetAgentOvrPaymentDetails.UploadFileNameColumn)
            End Function
            
            <DebuggerNonUserCodeAttribute(),  _
             CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Sub SetUploadFileNameNull()
                Me(Me.tablespGetAgentOvrPaymentDetails.UploadFileNameColumn) = System.Convert.DBNull
            End Sub
            
            ''' <summary>
            ''' IsCommIncTaxNull tells a missing CommIncTax apart from a stored 0, which reads back
            ''' normally as 0.
            ''' </summary>
            <DebuggerNonUserCodeAttribute(),  _
             CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Function IsCommIncTaxNull() As Boolean
                Return Me.IsNull(Me.tablespGetAgentOvrPaymentDetails.CommIncTaxColumn)
            End Function
            
            <DebuggerNonUserCodeAttribute(),  _
             CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Sub SetCommIncTaxNull()
                Me(Me.tablespGetAgentOvrPaymentDetails.CommIncTaxColumn) = System.Convert.DBNull
            End Sub
            
            ''' <summary>
            ''' IsNetAgentRateNull is the only rate test on the row. The other two rates have no
            ''' such check.
            ''' </summary>
            <DebuggerNonUserCodeAttribute(),  _
             CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Function IsNetAgentRateNull() As Boolean
                Return Me.IsNull(Me.tablespGetAgentOvrPaymentDetails.NetAgentRateColumn)
            End Function
            
            <DebuggerNonUserCodeAttribute(),  _
             CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Sub SetNetAgentRateNull()
                ' The Double setter turns Nothing into 0, so clearing NetAgentRate has to go
                ' through here.
                Me(Me.tablespGetAgentOvrPaymentDetails.NetAgentRateColumn) = System.Convert.DBNull
            End Sub
            
            ''' <summary>
            ''' IsBusinessTypeNull guards the BusinessType getter.
            ''' </summary>
            <DebuggerNonUserCodeAttribute(),  _
             CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Function IsBusinessTypeNull() As Boolean
                Return Me.IsNull(Me.tablespGetAgentOvrPaymentDetails.BusinessTypeColumn)
            End Function
            
            <DebuggerNonUserCodeAttribute(),  _
             CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Sub SetBusinessTypeNull()
                Me(Me.tablespGetAgentOvrPaymentDetails.BusinessTypeColumn) = System.Convert.DBNull
            End Sub
            
            ''' <summary>
            ''' IsPaidStatusNull returns True only for DBNull, not for an empty status string.
            ''' </summary>
            <DebuggerNonUserCodeAttribute(),  _
             CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Function IsPaidStatusNull() As Boolean
                Return Me.IsNull(Me.tablespGetAgentOvrPaymentDetails.PaidStatusColumn)
            End Function
            
            <DebuggerNonUserCodeAttribute(),  _
             CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Sub SetPaidStatusNull()
                ' This writes DBNull as a change like any other, so the row counts as Modified
                ' afterwards.
                Me(Me.tablespGetAgentOvrPaymentDetails.PaidStatusColumn) = System.Convert.DBNull
            End Sub
        End Class
        
        '''<summary>
        '''Represents strongly named DataRow class.
        '''</summary>
        Partial Public Class spUpdateOvrAgentPaymentIDNFlagRow
            Inherits DataRow
            
            ''' <summary>
            ''' Both columns of this row may hold DBNull, and each getter turns that into a
            ''' StrongTypingException. Test with the matching null check before reading.
            ''' </summary>
            Private tablespUpdateOvrAgentPaymentIDNFlag As spUpdateOvrAgentPaymentIDNFlagDataTable
            
            ''' <summary>
            ''' DataRow requires the DataRowBuilder that its table supplies when it creates a row,
            ''' so rows come from the table, not from New. Friend keeps this constructor inside the
            ''' assembly.
            ''' </summary>
            <DebuggerNonUserCodeAttribute(),  _
             CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Friend Sub New(ByVal rb As DataRowBuilder)
                ' The base constructor must run first, because it ties the row to its table, and
                ' Me.Table on the next line reads that link.
                MyBase.New(rb)
                ' Cast once here so the accessors need not repeat it. This throws
                ' InvalidCastException if the row's table is not a
                ' spUpdateOvrAgentPaymentIDNFlagDataTable.
                Me.tablespUpdateOvrAgentPaymentIDNFlag = CType(Me.Table,spUpdateOvrAgentPaymentIDNFlagDataTable)
            End Sub
            
            ''' <summary>
            ''' qAgentCode is a guarded string. Unlike the q-code columns read with a bare CType on
            ''' spGetAgentOvrPaymentDetailsRow, a DBNull here surfaces as StrongTypingException.
            ''' </summary>
            <DebuggerNonUserCodeAttribute(),  _
             CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Property qAgentCode As String
                Get
                    Try 
                        ' The typed table reference cached by the constructor supplies the column
                        ' object, so no column lookup by name happens here.
                        Return CType(Me(Me.tablespUpdateOvrAgentPaymentIDNFlag.qAgentCodeColumn),String)
                    Catch e As InvalidCastException
                        ' The inner exception keeps the original InvalidCastException for anyone
                        ' who needs its details.
                        Throw New StrongTypingException("The value for column 'qAgentCode' in table 'spUpdateOvrAgentPaymentIDNFlag' is DBNu"& _ 
                                "ll.", e)
                    End Try
                End Get
                Set
                    ' This setter raises the ColumnChanging and ColumnChanged events of this row's
                    ' own table, not those of spGetAgentOvrPaymentDetails.
                    Me(Me.tablespUpdateOvrAgentPaymentIDNFlag.qAgentCodeColumn) = value
                End Set
            End Property
            
            ''' <summary>
            ''' DebitBankAccNo is the second typed property of this row. Both properties follow the
            ''' same Try-and-wrap pattern.
            ''' </summary>
            <DebuggerNonUserCodeAttribute(),  _
             CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Property DebitBankAccNo As String
                Get
                    ' Guarded against DBNull, unlike the column of the same name on
                    ' spGetAgentOvrPaymentDetailsRow. Code handling both rows must expect
                    ' different exception types.
                    Try 
                        Return CType(Me(Me.tablespUpdateOvrAgentPaymentIDNFlag.DebitBankAccNoColumn),String)
                    Catch e As InvalidCastException
                        ' The message names this row's table, which tells it apart from a failure
                        ' on the other table's DebitBankAccNo.
                        Throw New StrongTypingException("The value for column 'DebitBankAccNo' in table 'spUpdateOvrAgentPaymentIDNFlag' is "& _ 
                                "DBNull.", e)
                    End Try
                End Get
                Set
                    ' An assignment stores the string as given and marks an Unchanged row as
                    ' Modified, like every other setter here.
                    Me(Me.tablespUpdateOvrAgentPaymentIDNFlag.DebitBankAccNoColumn) = value
                End Set
            End Property
            
        End Class
        
    End Class
    
End Namespace
