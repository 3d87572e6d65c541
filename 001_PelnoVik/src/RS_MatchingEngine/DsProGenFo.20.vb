Option Strict Off
Option Explicit On

Imports System
Imports System.Data

Namespace RS_MatchingEngine
Partial Public Class DsProGenFo
    Inherits DataSet
    
    Partial Public Class FoDORDAVIOInstructionTrnHstRow
        Inherits DataRow
        
        ''' <summary>
        ''' DebuggerNonUserCode makes a Just My Code debugger step over these accessors, so
        ''' breakpoints set inside them are skipped unless that option is turned off.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property qTrnCode() As String
            Get
                ' None of the getters in this row type guard against DBNull. An empty column
                ' reaches the caller as the InvalidCastException raised by CType, not as a
                ' StrongTypingException, so test the column for DBNull before reading it.
                Return CType(Me(Me.tableFoDORDAVIOInstructionTrnHst.qTrnCodeColumn),String)
            End Get
            Set
                ' Assigning through the indexer raises the table's ColumnChanging and
                ' ColumnChanged events and moves an Unchanged row to Modified. A handler that
                ' throws rejects the value, and the row keeps its old one.
                Me(Me.tableFoDORDAVIOInstructionTrnHst.qTrnCodeColumn) = value
            End Set
        End Property
        
        ''' <summary>
        ''' qFundCode is read and written through the column object held by the cached typed table.
        ''' Passing a DataColumn to the row indexer skips the lookup by name that a string indexer
        ''' would do on every access.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property qFundCode() As String
            Get
                ' The row indexer returns the default version of the value. While an edit begun
                ' with BeginEdit is open, that is the proposed value; otherwise it is the current
                ' one.
                Return CType(Me(Me.tableFoDORDAVIOInstructionTrnHst.qFundCodeColumn),String)
            End Get
            Set
                ' Inside a BeginEdit block the new value stays proposed until EndEdit. CancelEdit
                ' throws it away, and the getter above then returns the earlier value again.
                Me(Me.tableFoDORDAVIOInstructionTrnHst.qFundCodeColumn) = value
            End Set
        End Property
        
        ''' <summary>
        ''' The stock code is plain text. This row checks no format and no length beyond what the
        ''' column itself defines.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property qStockCode() As String
            Get
                ' A row whose state is Deleted has no current version, so this read throws
                ' DeletedRowInaccessibleException. The last accepted value can still be read by
                ' passing DataRowVersion.Original to the indexer.
                Return CType(Me(Me.tableFoDORDAVIOInstructionTrnHst.qStockCodeColumn),String)
            End Get
            Set
                ' Writing to a Deleted row also throws DeletedRowInaccessibleException, so a
                ' setter cannot revive a deleted history entry.
                Me(Me.tableFoDORDAVIOInstructionTrnHst.qStockCodeColumn) = value
            End Set
        End Property
        
        ''' <summary>
        ''' Code that loops over history rows has to check each column with the row's IsNull before
        ''' calling this getter or any other getter on this row.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property qProductType() As String
            Get
                ' A value already stored as a String comes back unchanged. The cast does no
                ' trimming, padding or case folding.
                Return CType(Me(Me.tableFoDORDAVIOInstructionTrnHst.qProductTypeColumn),String)
            End Get
            Set
                ' If the column has a MaxLength, a longer String makes this assignment throw
                ' ArgumentException, and the old value stays in place.
                Me(Me.tableFoDORDAVIOInstructionTrnHst.qProductTypeColumn) = value
            End Set
        End Property
        
        ''' <summary>
        ''' qCPCode is held as stored text. It is read and written exactly like the other code
        ''' columns on this row, with no lookup or validation.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property qCPCode() As String
            Get
                ' An empty qCPCode throws InvalidCastException here, like every unguarded getter
                ' on this row.
                Return CType(Me(Me.tableFoDORDAVIOInstructionTrnHst.qCPCodeColumn),String)
            End Get
            Set
                ' Any String is accepted, including one that matches no known code.
                Me(Me.tableFoDORDAVIOInstructionTrnHst.qCPCodeColumn) = value
            End Set
        End Property
        
        ''' <summary>
        ''' Unit is the only Decimal column on the history row. PriceMax and PriceMin beside it are
        ''' Double.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property Unit() As Decimal
            Get
                ' Unit is Decimal, so fractional quantities stay exact. Adding 0.1 ten times gives
                ' exactly 1.0 here, while the Double price columns beside it can drift.
                Return CType(Me(Me.tableFoDORDAVIOInstructionTrnHst.UnitColumn),Decimal)
            End Get
            Set
                ' The Decimal is written as passed, and this setter does no rounding or range
                ' check on the quantity.
                Me(Me.tableFoDORDAVIOInstructionTrnHst.UnitColumn) = value
            End Set
        End Property
        
        ''' <summary>
        ''' PriceType is free text. Nothing in this row links its value to which of PriceMax and
        ''' PriceMin hold data.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property PriceType() As String
            Get
                ' An empty PriceType throws InvalidCastException rather than returning an empty
                ' string.
                Return CType(Me(Me.tableFoDORDAVIOInstructionTrnHst.PriceTypeColumn),String)
            End Get
            Set
                ' Changing PriceType leaves PriceMax and PriceMin as they were.
                Me(Me.tableFoDORDAVIOInstructionTrnHst.PriceTypeColumn) = value
            End Set
        End Property
        
        ''' <summary>
        ''' When the column holds DBNull, the getter throws instead of returning zero, so a missing
        ''' limit is never mistaken for a limit of zero.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property PriceMax() As Double
            Get
                ' PriceMax and PriceMin are Double, so exact equality against them is unreliable:
                ' 0.1 + 0.2 evaluates to 0.30000000000000004, not 0.3.
                Return CType(Me(Me.tableFoDORDAVIOInstructionTrnHst.PriceMaxColumn),Double)
            End Get
            Set
                ' The Double is stored as passed. This setter rejects no value, not even NaN or an
                ' infinity.
                Me(Me.tableFoDORDAVIOInstructionTrnHst.PriceMaxColumn) = value
            End Set
        End Property
        
        ''' <summary>
        ''' PriceMin can be read even when PriceMax holds DBNull, because each getter touches only
        ''' its own column.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property PriceMin() As Double
            Get
                ' The two limits are stored independently, and nothing in this row keeps PriceMin
                ' at or below PriceMax.
                Return CType(Me(Me.tableFoDORDAVIOInstructionTrnHst.PriceMinColumn),Double)
            End Get
            Set
                ' Outside an edit, each assignment takes effect on its own. Between setting
                ' PriceMin and setting PriceMax, the row holds the new minimum beside the old
                ' maximum.
                Me(Me.tableFoDORDAVIOInstructionTrnHst.PriceMinColumn) = value
            End Set
        End Property
        
        ''' <summary>
        ''' Remark is stored text with no length check in this property. Only a MaxLength on the
        ''' column limits it.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property Remark() As String
            Get
                ' A history row with no remark holds DBNull. Reading it throws
                ' InvalidCastException rather than returning Nothing or an empty string.
                Return CType(Me(Me.tableFoDORDAVIOInstructionTrnHst.RemarkColumn),String)
            End Get
            Set
                ' Assigning an empty string stores an empty string, which is a different value
                ' from DBNull for any later IsNull check.
                Me(Me.tableFoDORDAVIOInstructionTrnHst.RemarkColumn) = value
            End Set
        End Property
        
        ''' <summary>
        ''' ExpiryDate covers both date and time of day. A comparison with another Date therefore
        ''' includes the time part unless the caller takes .Date first.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property ExpiryDate() As Date
            Get
                ' Date is a value type, so this property cannot return or store an empty expiry.
                ' Reading a DBNull column throws InvalidCastException, and the setter can only
                ' write a real date.
                Return CType(Me(Me.tableFoDORDAVIOInstructionTrnHst.ExpiryDateColumn),Date)
            End Get
            Set
                ' This setter itself does no conversion between local and universal time, so the
                ' Kind of the Date passed in is what reaches the column.
                Me(Me.tableFoDORDAVIOInstructionTrnHst.ExpiryDateColumn) = value
            End Set
        End Property
        
        ''' <summary>
        ''' Email_Status and Status are separate columns. Writing one never changes the other.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property Email_Status() As String
            Get
                ' The status text is returned as stored, with no mapping to a fixed set of values.
                Return CType(Me(Me.tableFoDORDAVIOInstructionTrnHst.Email_StatusColumn),String)
            End Get
            Set
                ' No check here limits Email_Status to any set of values.
                Me(Me.tableFoDORDAVIOInstructionTrnHst.Email_StatusColumn) = value
            End Set
        End Property
        
        ''' <summary>
        ''' Status is plain text. The VB = operator compares strings in binary mode by default, so a
        ''' caller testing it must match case and spelling exactly.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property Status() As String
            Get
                ' Reading Status on a row that has none throws InvalidCastException.
                Return CType(Me(Me.tableFoDORDAVIOInstructionTrnHst.StatusColumn),String)
            End Get
            Set
                ' Changing Status does not touch the cancelled or executed stamps. Keeping them
                ' consistent is the caller's job.
                Me(Me.tableFoDORDAVIOInstructionTrnHst.StatusColumn) = value
            End Set
        End Property
        
        ''' <summary>
        ''' Both the creation stamp and the creating user are ordinary read-write properties, and a
        ''' later assignment overwrites them without any check.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property Created_TimeStamp() As Date
            Get
                ' The stored Date is returned with whatever Kind it was saved with.
                Return CType(Me(Me.tableFoDORDAVIOInstructionTrnHst.Created_TimeStampColumn),Date)
            End Get
            Set
                ' This setter records whatever Date the caller supplies. It never reads the clock
                ' itself.
                Me(Me.tableFoDORDAVIOInstructionTrnHst.Created_TimeStampColumn) = value
            End Set
        End Property
        
        ''' <summary>
        ''' Created_User holds whatever string is assigned. This row does not check it against any
        ''' list of users.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property Created_User() As String
            Get
                ' An unset creator reads as an InvalidCastException, not as an empty name.
                Return CType(Me(Me.tableFoDORDAVIOInstructionTrnHst.Created_UserColumn),String)
            End Get
            Set
                ' Any string, including an empty one, is accepted.
                Me(Me.tableFoDORDAVIOInstructionTrnHst.Created_UserColumn) = value
            End Set
        End Property
        
        ''' <summary>
        ''' Use IsNull on this column to test whether the instruction was cancelled before reading
        ''' the timestamp.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property Cancelled_TimeStamp() As Date
            Get
                ' An instruction that was never cancelled can hold DBNull here, and reading it
                ' throws InvalidCastException. The same holds for the executed timestamp and user
                ' below.
                Return CType(Me(Me.tableFoDORDAVIOInstructionTrnHst.Cancelled_TimeStampColumn),Date)
            End Get
            Set
                ' No typed setter can put this column back to DBNull. Clearing it takes an
                ' assignment of DBNull.Value through the row's indexer.
                Me(Me.tableFoDORDAVIOInstructionTrnHst.Cancelled_TimeStampColumn) = value
            End Set
        End Property
        
        ''' <summary>
        ''' Cancelled_User and Cancelled_TimeStamp are independent columns, so a row can hold one
        ''' without the other.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property Cancelled_User() As String
            Get
                ' On a row that was never cancelled this read throws InvalidCastException, so
                ' check IsNull first.
                Return CType(Me(Me.tableFoDORDAVIOInstructionTrnHst.Cancelled_UserColumn),String)
            End Get
            Set
                ' Setting the user does not stamp a cancel time. That needs a separate assignment
                ' to Cancelled_TimeStamp.
                Me(Me.tableFoDORDAVIOInstructionTrnHst.Cancelled_UserColumn) = value
            End Set
        End Property
        
        ''' <summary>
        ''' Executed_TimeStamp is independent of the cancelled columns. This row does not stop both
        ''' from being filled.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property Executed_TimeStamp() As Date
            Get
                ' If the execution time was never written, this throws InvalidCastException.
                Return CType(Me(Me.tableFoDORDAVIOInstructionTrnHst.Executed_TimeStampColumn),Date)
            End Get
            Set
                ' The setter records the Date as given, without comparing it to Created_TimeStamp.
                Me(Me.tableFoDORDAVIOInstructionTrnHst.Executed_TimeStampColumn) = value
            End Set
        End Property
        
        ''' <summary>
        ''' Executed_User pairs with Executed_TimeStamp only by name. Neither setter fills the
        ''' other.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property Executed_User() As String
            Get
                ' Reading an unset executor throws InvalidCastException, so test IsNull first.
                Return CType(Me(Me.tableFoDORDAVIOInstructionTrnHst.Executed_UserColumn),String)
            End Get
            Set
                ' Any string is stored, and the row state moves to Modified as with the other
                ' setters.
                Me(Me.tableFoDORDAVIOInstructionTrnHst.Executed_UserColumn) = value
            End Set
        End Property
    End Class
    
    Partial Public Class FoDORDAVIOInstructionTrnRow
        Inherits DataRow
        
        ''' <summary>
        ''' The constructor is Friend, so code outside this assembly cannot create the row directly.
        ''' DataRowBuilder cannot be built outside System.Data either, so such code has to obtain
        ''' rows through the table.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Friend Sub New(ByVal rb As DataRowBuilder)
            ' The base constructor has to run first, because Me.Table is only available once
            ' DataRow has attached the row to its table.
            MyBase.New(rb)
            ' The typed table is cached here so later accessors skip the cast. The cast throws
            ' InvalidCastException if the builder belongs to a table of any other type.
            Me.tableFoDORDAVIOInstructionTrn = CType(Me.Table,FoDORDAVIOInstructionTrnDataTable)
        End Sub
        
        ''' <summary>
        ''' qInstructionID is read and written like the other string columns, with no generation or
        ''' formatting inside this row.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property qInstructionID() As String
            Get
                ' This getter has no Try block, so a DBNull identifier surfaces as a plain
                ' InvalidCastException. A caller that catches only StrongTypingException will miss
                ' it.
                Return CType(Me(Me.tableFoDORDAVIOInstructionTrn.qInstructionIDColumn),String)
            End Get
            Set
                ' If the table defines a primary key or unique constraint on this column, a
                ' duplicate identifier assigned outside an edit is rejected with
                ' ConstraintException, and the old value stays.
                Me(Me.tableFoDORDAVIOInstructionTrn.qInstructionIDColumn) = value
            End Set
        End Property
        
        ''' <summary>
        ''' qRepresentativeID also has no Try block, so an empty value reaches the caller as
        ''' InvalidCastException.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property qRepresentativeID() As String
            Get
                ' Check this column with IsNull before reading it on rows that might not have a
                ' representative.
                Return CType(Me(Me.tableFoDORDAVIOInstructionTrn.qRepresentativeIDColumn),String)
            End Get
            Set
                ' Any string is accepted, and nothing here checks it against other data.
                Me(Me.tableFoDORDAVIOInstructionTrn.qRepresentativeIDColumn) = value
            End Set
        End Property
        
        ''' <summary>
        ''' TradeDate and SettleDate are independent columns. Nothing in this row orders them or
        ''' keeps the settlement on or after the trade date.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property TradeDate() As Date
            Get
                ' Only InvalidCastException is translated. DeletedRowInaccessibleException from a
                ' deleted row, and any other exception, passes through unchanged.
                Try 
                    ' The cast unboxes the stored Date. DBNull fails here and is rethrown below as
                    ' StrongTypingException.
                    Return CType(Me(Me.tableFoDORDAVIOInstructionTrn.TradeDateColumn),Date)
                Catch e As InvalidCastException
                    ' The message always says DBNull, whatever made the cast fail. The underlying
                    ' exception stays in InnerException for diagnosis.
                    Throw New StrongTypingException("The value for column 'TradeDate' in table 'FoDORDAVIOInstructionTrn' is DBNull.", e)
                End Try
            End Get
            Set
                ' This setter stores the Date as given, time of day included, without checking it
                ' against SettleDate.
                Me(Me.tableFoDORDAVIOInstructionTrn.TradeDateColumn) = value
            End Set
        End Property
        
        ''' <summary>
        ''' SettleDate follows the same guarded pattern as TradeDate.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property SettleDate() As Date
            Get
                ' Only a failed cast is rewrapped here. Other exceptions leave the getter as they
                ' are.
                Try 
                    ' A row made with NewRow and never given a SettleDate holds DBNull unless the
                    ' column has a default value, so its first read fails on this line.
                    Return CType(Me(Me.tableFoDORDAVIOInstructionTrn.SettleDateColumn),Date)
                Catch e As InvalidCastException
                    ' InnerException keeps the original cast failure, so the DBNull message can be
                    ' checked against the real cause.
                    Throw New StrongTypingException("The value for column 'SettleDate' in table 'FoDORDAVIOInstructionTrn' is DBNull.", e)
                End Try
            End Get
            Set
                ' This setter can only write a real Date, so it cannot clear the column.
                Me(Me.tableFoDORDAVIOInstructionTrn.SettleDateColumn) = value
            End Set
        End Property
        
        ''' <summary>
        ''' A column named qTrnCode also exists on the history row. There an empty value throws
        ''' InvalidCastException, while here it throws StrongTypingException, so code that reads
        ''' both must catch both.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property qTrnCode() As String
            Get
                ' This wrapping makes qTrnCode behave like most columns on this row, apart from
                ' qInstructionID, qRepresentativeID and qProductType.
                Try 
                    Return CType(Me(Me.tableFoDORDAVIOInstructionTrn.qTrnCodeColumn),String)
                Catch e As InvalidCastException
                    Throw New StrongTypingException("The value for column 'qTrnCode' in table 'FoDORDAVIOInstructionTrn' is DBNull.", e)
                End Try
            End Get
            Set
                ' Any String is accepted. The code is not checked against a list of transaction
                ' codes.
                Me(Me.tableFoDORDAVIOInstructionTrn.qTrnCodeColumn) = value
            End Set
        End Property
        
        ''' <summary>
        ''' qFundCode on this row is guarded, unlike the column of the same name on the history row.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property qFundCode() As String
            Get
                Try 
                    ' The stored String is returned unchanged.
                    Return CType(Me(Me.tableFoDORDAVIOInstructionTrn.qFundCodeColumn),String)
                Catch e As InvalidCastException
                    Throw New StrongTypingException("The value for column 'qFundCode' in table 'FoDORDAVIOInstructionTrn' is DBNull.", e)
                End Try
            End Get
            Set
                ' Changing the fund code does not update any other column on this row.
                Me(Me.tableFoDORDAVIOInstructionTrn.qFundCodeColumn) = value
            End Set
        End Property
        
        ''' <summary>
        ''' qStockCode uses the same Try and rethrow pattern as the other guarded strings.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property qStockCode() As String
            Get
                Try 
                    ' The stored String is returned unchanged.
                    Return CType(Me(Me.tableFoDORDAVIOInstructionTrn.qStockCodeColumn),String)
                Catch e As InvalidCastException
                    Throw New StrongTypingException("The value for column 'qStockCode' in table 'FoDORDAVIOInstructionTrn' is DBNull.", e)
                End Try
            End Get
            Set
                ' No stock-code format is checked before the value is stored.
                Me(Me.tableFoDORDAVIOInstructionTrn.qStockCodeColumn) = value
            End Set
        End Property
        
        ''' <summary>
        ''' Setting the product type does not clear or check the DCI_ or FX_ columns, so one row can
        ''' hold values for both groups at once.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property qProductType() As String
            Get
                ' qProductType is read without the guard its neighbours have. An empty value
                ' throws InvalidCastException rather than StrongTypingException.
                Return CType(Me(Me.tableFoDORDAVIOInstructionTrn.qProductTypeColumn),String)
            End Get
            Set
                ' Any String is stored, even one that matches none of the column groups on this
                ' row.
                Me(Me.tableFoDORDAVIOInstructionTrn.qProductTypeColumn) = value
            End Set
        End Property
        
        ''' <summary>
        ''' qCPCode on this row is guarded by StrongTypingException, unlike the history row's column
        ''' of the same name.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property qCPCode() As String
            Get
                Try 
                    ' The stored String is returned unchanged.
                    Return CType(Me(Me.tableFoDORDAVIOInstructionTrn.qCPCodeColumn),String)
                Catch e As InvalidCastException
                    Throw New StrongTypingException("The value for column 'qCPCode' in table 'FoDORDAVIOInstructionTrn' is DBNull.", e)
                End Try
            End Get
            Set
                ' No lookup or format check happens here.
                Me(Me.tableFoDORDAVIOInstructionTrn.qCPCodeColumn) = value
            End Set
        End Property
        
        ''' <summary>
        ''' Unit here is a Decimal with the same name and type as on the history row, but reading it
        ''' when empty throws a different exception.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property Unit() As Decimal
            Get
                Try 
                    ' With Option Strict Off, multiplying this Decimal by the Double Price is done
                    ' in Double, and the Decimal exactness is lost. For example, 3 × 0.1 gives
                    ' 0.30000000000000004.
                    Return CType(Me(Me.tableFoDORDAVIOInstructionTrn.UnitColumn),Decimal)
                Catch e As InvalidCastException
                    ' Because the catch is inside the getter, the original InvalidCastException
                    ' can be reached only through InnerException.
                    Throw New StrongTypingException("The value for column 'Unit' in table 'FoDORDAVIOInstructionTrn' is DBNull.", e)
                End Try
            End Get
            Set
                ' The Decimal is stored as passed, with no rounding or sign check.
                Me(Me.tableFoDORDAVIOInstructionTrn.UnitColumn) = value
            End Set
        End Property
        
        ''' <summary>
        ''' Price has no link to PriceType. This row has no PriceType column.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property Price() As Double
            Get
                Try 
                    ' Price holds one Double, unlike the PriceMax and PriceMin pair kept on the
                    ' history row.
                    Return CType(Me(Me.tableFoDORDAVIOInstructionTrn.PriceColumn),Double)
                Catch e As InvalidCastException
                    ' As with the other Double columns, DBNull throws rather than reading as zero.
                    Throw New StrongTypingException("The value for column 'Price' in table 'FoDORDAVIOInstructionTrn' is DBNull.", e)
                End Try
            End Get
            Set
                ' Price is written as given, and this setter checks it against no limit.
                Me(Me.tableFoDORDAVIOInstructionTrn.PriceColumn) = value
            End Set
        End Property
        
        ''' <summary>
        ''' DCI_CurrencyPair is free text, separate from FX_CurrencyPair.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property DCI_CurrencyPair() As String
            Get
                Try 
                    ' The stored String is returned unchanged, with no parsing into its two
                    ' currencies.
                    Return CType(Me(Me.tableFoDORDAVIOInstructionTrn.DCI_CurrencyPairColumn),String)
                Catch e As InvalidCastException
                    Throw New StrongTypingException("The value for column 'DCI_CurrencyPair' in table 'FoDORDAVIOInstructionTrn' is DBNull.", e)
                End Try
            End Get
            Set
                ' This setter accepts any string. No currency-pair format is checked here, and
                ' only a MaxLength set on the column would reject an over-long value.
                Me(Me.tableFoDORDAVIOInstructionTrn.DCI_CurrencyPairColumn) = value
            End Set
        End Property
        
        ''' <summary>
        ''' DCI_BaseCurrency and DCI_AltCurrency are separate strings. This row never compares them
        ''' with DCI_CurrencyPair or with each other.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property DCI_BaseCurrency() As String
            Get
                Try 
                    ' The stored String is returned unchanged.
                    Return CType(Me(Me.tableFoDORDAVIOInstructionTrn.DCI_BaseCurrencyColumn),String)
                Catch e As InvalidCastException
                    Throw New StrongTypingException("The value for column 'DCI_BaseCurrency' in table 'FoDORDAVIOInstructionTrn' is DBNull.", e)
                End Try
            End Get
            Set
                ' Any String is stored, including one equal to DCI_AltCurrency.
                Me(Me.tableFoDORDAVIOInstructionTrn.DCI_BaseCurrencyColumn) = value
            End Set
        End Property
        
        ''' <summary>
        ''' DCI_AltCurrency is read and written independently of the base currency.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property DCI_AltCurrency() As String
            Get
                Try 
                    Return CType(Me(Me.tableFoDORDAVIOInstructionTrn.DCI_AltCurrencyColumn),String)
                Catch e As InvalidCastException
                    Throw New StrongTypingException("The value for column 'DCI_AltCurrency' in table 'FoDORDAVIOInstructionTrn' is DBNull.", e)
                End Try
            End Get
            Set
                ' No check ties this value to DCI_CurrencyPair.
                Me(Me.tableFoDORDAVIOInstructionTrn.DCI_AltCurrencyColumn) = value
            End Set
        End Property
        
        ''' <summary>
        ''' Suppose a tenor reads back as 2.9999999999999996. Fix returns 2 while CInt returns 3, so
        ''' the choice of conversion decides the count.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property DCI_Tenor() As Double
            Get
                Try 
                    ' DCI_Tenor is Double, so a whole-number tenor read back here may need
                    ' rounding before it is used as a count.
                    Return CType(Me(Me.tableFoDORDAVIOInstructionTrn.DCI_TenorColumn),Double)
                Catch e As InvalidCastException
                    Throw New StrongTypingException("The value for column 'DCI_Tenor' in table 'FoDORDAVIOInstructionTrn' is DBNull.", e)
                End Try
            End Get
            Set
                ' This setter does not check for negative or fractional tenors.
                Me(Me.tableFoDORDAVIOInstructionTrn.DCI_TenorColumn) = value
            End Set
        End Property
        
        ''' <summary>
        ''' DCI_SpotRate is a stored value, written and read independently of the strike.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property DCI_SpotRate() As Double
            Get
                Try 
                    ' The spot, strike and yield values are separate Doubles, and nothing in this
                    ' row ties the strike to the spot or derives the yield from them.
                    Return CType(Me(Me.tableFoDORDAVIOInstructionTrn.DCI_SpotRateColumn),Double)
                Catch e As InvalidCastException
                    Throw New StrongTypingException("The value for column 'DCI_SpotRate' in table 'FoDORDAVIOInstructionTrn' is DBNull.", e)
                End Try
            End Get
            Set
                ' The spot rate is stored as passed. DCI_Yield is not recalculated.
                Me(Me.tableFoDORDAVIOInstructionTrn.DCI_SpotRateColumn) = value
            End Set
        End Property
        
        ''' <summary>
        ''' The strike rate may differ freely from the spot rate. This row does not compare them.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property DCI_StrikeRate() As Double
            Get
                Try 
                    Return CType(Me(Me.tableFoDORDAVIOInstructionTrn.DCI_StrikeRateColumn),Double)
                Catch e As InvalidCastException
                    Throw New StrongTypingException("The value for column 'DCI_StrikeRate' in table 'FoDORDAVIOInstructionTrn' is DBNull.", e)
                End Try
            End Get
            Set
                ' The strike rate is stored as given, with no range check.
                Me(Me.tableFoDORDAVIOInstructionTrn.DCI_StrikeRateColumn) = value
            End Set
        End Property
        
        ''' <summary>
        ''' The yield is stored, not computed on read, so it keeps whatever was last written even if
        ''' the spot or strike changes afterwards.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property DCI_Yield() As Double
            Get
                Try 
                    Return CType(Me(Me.tableFoDORDAVIOInstructionTrn.DCI_YieldColumn),Double)
                Catch e As InvalidCastException
                    Throw New StrongTypingException("The value for column 'DCI_Yield' in table 'FoDORDAVIOInstructionTrn' is DBNull.", e)
                End Try
            End Get
            Set
                ' This setter does not derive or check the yield against the rates.
                Me(Me.tableFoDORDAVIOInstructionTrn.DCI_YieldColumn) = value
            End Set
        End Property
        
        ''' <summary>
        ''' FX_BuyCur starts the FX group of columns, each read with the same StrongTypingException
        ''' guard.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property FX_BuyCur() As String
            Get
                Try 
                    ' The buy and sell currency codes are independent strings, so this row does
                    ' not prevent them from being equal or from disagreeing with FX_CurrencyPair.
                    Return CType(Me(Me.tableFoDORDAVIOInstructionTrn.FX_BuyCurColumn),String)
                Catch e As InvalidCastException
                    Throw New StrongTypingException("The value for column 'FX_BuyCur' in table 'FoDORDAVIOInstructionTrn' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableFoDORDAVIOInstructionTrn.FX_BuyCurColumn) = value
            End Set
        End Property
        
        ''' <summary>
        ''' FX_SellCur is independent of FX_BuyCur. Setting one leaves the other untouched.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property FX_SellCur() As String
            Get
                Try 
                    Return CType(Me(Me.tableFoDORDAVIOInstructionTrn.FX_SellCurColumn),String)
                Catch e As InvalidCastException
                    Throw New StrongTypingException("The value for column 'FX_SellCur' in table 'FoDORDAVIOInstructionTrn' is DBNull.", e)
                End Try
            End Get
            Set
                ' Any String is stored here, even one equal to FX_BuyCur.
                Me(Me.tableFoDORDAVIOInstructionTrn.FX_SellCurColumn) = value
            End Set
        End Property
        
        ''' <summary>
        ''' FX_BuyRetailAmt is a Decimal stored as written. It is not recalculated from
        ''' FX_SellRetailAmt and FX_ExchgRateRetail.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property FX_BuyRetailAmt() As Decimal
            Get
                Try 
                    ' Retail amounts are Decimal, but FX_ExchgRateRetail is Double. Deriving one
                    ' amount from the other through the rate produces a Double: 1000 × 1.1 gives
                    ' 1100.0000000000002, not 1100.
                    Return CType(Me(Me.tableFoDORDAVIOInstructionTrn.FX_BuyRetailAmtColumn),Decimal)
                Catch e As InvalidCastException
                    Throw New StrongTypingException("The value for column 'FX_BuyRetailAmt' in table 'FoDORDAVIOInstructionTrn' is DBNull.", e)
                End Try
            End Get
            Set
                ' This setter does no rounding and no sign check on the amount.
                Me(Me.tableFoDORDAVIOInstructionTrn.FX_BuyRetailAmtColumn) = value
            End Set
        End Property
        
        ''' <summary>
        ''' FX_SellRetailAmt is independent of the buy amount, so the two can disagree with the
        ''' stored rate.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property FX_SellRetailAmt() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableFoDORDAVIOInstructionTrn.FX_SellRetailAmtColumn),Decimal)
                Catch e As InvalidCastException
                    Throw New StrongTypingException("The value for column 'FX_SellRetailAmt' in table 'FoDORDAVIOInstructionTrn' is DBNull.", e)
                End Try
            End Get
            Set
                ' Writing the sell amount does not update the buy amount or the rate.
                Me(Me.tableFoDORDAVIOInstructionTrn.FX_SellRetailAmtColumn) = value
            End Set
        End Property
        
        ''' <summary>
        ''' FX_ExchgRateRetail is a stored Double that neither amount column reads.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property FX_ExchgRateRetail() As Double
            Get
                Try 
                    ' Because the rate is Double, a rate such as 1.1 is held only approximately,
                    ' and any amount derived from it carries that error.
                    Return CType(Me(Me.tableFoDORDAVIOInstructionTrn.FX_ExchgRateRetailColumn),Double)
                Catch e As InvalidCastException
                    Throw New StrongTypingException("The value for column 'FX_ExchgRateRetail' in table 'FoDORDAVIOInstructionTrn' is DBNull.", e)
                End Try
            End Get
            Set
                ' The rate is stored as passed, with no positivity check.
                Me(Me.tableFoDORDAVIOInstructionTrn.FX_ExchgRateRetailColumn) = value
            End Set
        End Property
        
        ''' <summary>
        ''' FX_SettCurrency is a plain string column in the same guarded pattern.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property FX_SettCurrency() As String
            Get
                Try 
                    ' The settlement currency is stored on its own and is not checked against
                    ' FX_BuyCur or FX_SellCur.
                    Return CType(Me(Me.tableFoDORDAVIOInstructionTrn.FX_SettCurrencyColumn),String)
                Catch e As InvalidCastException
                    Throw New StrongTypingException("The value for column 'FX_SettCurrency' in table 'FoDORDAVIOInstructionTrn' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableFoDORDAVIOInstructionTrn.FX_SettCurrencyColumn) = value
            End Set
        End Property
        
        ''' <summary>
        ''' FX_CurrencyPair is separate from DCI_CurrencyPair, and neither setter copies into the
        ''' other.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property FX_CurrencyPair() As String
            Get
                Try 
                    Return CType(Me(Me.tableFoDORDAVIOInstructionTrn.FX_CurrencyPairColumn),String)
                Catch e As InvalidCastException
                    Throw New StrongTypingException("The value for column 'FX_CurrencyPair' in table 'FoDORDAVIOInstructionTrn' is DBNull.", e)
                End Try
            End Get
            Set
                ' Any String is stored. It is not parsed or compared with FX_BuyCur and
                ' FX_SellCur.
                Me(Me.tableFoDORDAVIOInstructionTrn.FX_CurrencyPairColumn) = value
            End Set
        End Property
        
    End Class
    
End Class
End Namespace
