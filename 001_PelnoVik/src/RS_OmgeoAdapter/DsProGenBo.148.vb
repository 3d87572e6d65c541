' Typed access to cells of two result tables held in the DsProGenBo data set. Each row class wraps
' a DataRow and maps named properties onto column objects taken from its owning typed table. Reads
' go through the DataRow indexer and cast the boxed cell to String, Decimal or Double. A DBNull
' cell makes that cast fail, and the failure surfaces as a StrongTypingException. Writes store
' through the same indexer, so change tracking and column events apply, and the
' IsXxxNull/SetXxxNull pairs let callers test for DBNull or store it without casting.
Option Strict Off
Option Explicit On

Imports System
Imports System.Data

Namespace RS_OmgeoAdapter
    
    Partial Public Class DsProGenBo
        Inherits Global.System.Data.DataSet
        
        Partial Public Class sp_AccountViewListingRow
            Inherits Global.System.Data.DataRow
            
            ''' <summary>
            ''' Surname maps to the Surname column through the row's table reference, so each access
            ''' uses the column object directly rather than looking the column up by name.
            ''' DebuggerNonUserCode makes the debugger step over the body when only user code is
            ''' being debugged.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Property Surname() As String
                Get
                    ' The Try only translates a failed cast. A row holding a string passes
                    ' straight through, while a DBNull cell reaches the Catch.
                    Try 
                        ' Me(column) returns the cell as Object. CType to String succeeds for a
                        ' stored string and throws InvalidCastException for DBNull, because DBNull
                        ' has no conversion to String.
                        Return CType(Me(Me.tablesp_AccountViewListing.SurnameColumn),String)
                    Catch e As Global.System.InvalidCastException
                        ' The cast failure is rewrapped as StrongTypingException, with the
                        ' original error kept as InnerException. Example: after SetSurnameNull,
                        ' IsSurnameNull returns True and reading Surname throws here with a
                        ' message naming Surname and sp_AccountViewListing.
                        Throw New Global.System.Data.StrongTypingException("The value for column 'Surname' in table 'sp_AccountViewListing' is DBNull.", e)
                    End Try
                End Get
                Set
                    ' Writing through the DataRow indexer raises the table's column-changing and
                    ' column-changed events. An Unchanged row becomes Modified, while an Added row
                    ' stays Added.
                    Me(Me.tablesp_AccountViewListing.SurnameColumn) = value
                End Set
            End Property
            
            ''' <summary>
            ''' Othername follows the same contract as Surname. If the row can come back without a
            ''' value, check IsOthernameNull before reading, because the getter never returns
            ''' Nothing.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Property Othername() As String
                Get
                    Try 
                        ' The indexer reads the default version of the cell, which is the proposed
                        ' value while an edit begun by BeginEdit is open. A Deleted row throws
                        ' DeletedRowInaccessibleException from the indexer, which this Catch does
                        ' not intercept.
                        Return CType(Me(Me.tablesp_AccountViewListing.OthernameColumn),String)
                    Catch e As Global.System.InvalidCastException
                        Throw New Global.System.Data.StrongTypingException("The value for column 'Othername' in table 'sp_AccountViewListing' is DBNull.", e)
                    End Try
                End Get
                Set
                    ' The string is stored as given, with no trimming or length check here. Any
                    ' limit comes from the column definition on the table.
                    Me(Me.tablesp_AccountViewListing.OthernameColumn) = value
                End Set
            End Property
            
            ''' <summary>
            ''' Tel is kept as text, so leading zeros or a plus sign survive unchanged, and neither
            ''' accessor parses it as a number.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Property Tel() As String
                Get
                    Try 
                        Return CType(Me(Me.tablesp_AccountViewListing.TelColumn),String)
                    Catch e As Global.System.InvalidCastException
                        ' Only InvalidCastException is translated. Any other exception from the
                        ' indexer propagates to the caller unchanged.
                        Throw New Global.System.Data.StrongTypingException("The value for column 'Tel' in table 'sp_AccountViewListing' is DBNull.", e)
                    End Try
                End Get
                Set
                    Me(Me.tablesp_AccountViewListing.TelColumn) = value
                End Set
            End Property
            
            ''' <summary>
            ''' Email is neither validated nor normalised in either direction; the cell holds
            ''' exactly what was assigned.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Property Email() As String
                Get
                    Try 
                        Return CType(Me(Me.tablesp_AccountViewListing.EmailColumn),String)
                    Catch e As Global.System.InvalidCastException
                        ' The message always names the Email column and this table, which helps
                        ' when several properties are read in one expression and one of them
                        ' fails.
                        Throw New Global.System.Data.StrongTypingException("The value for column 'Email' in table 'sp_AccountViewListing' is DBNull.", e)
                    End Try
                End Get
                Set
                    Me(Me.tablesp_AccountViewListing.EmailColumn) = value
                End Set
            End Property
            
            ''' <summary>
            ''' MailingAddress is a single string cell, and any line breaks it contains are kept as
            ''' stored.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Property MailingAddress() As String
                Get
                    Try 
                        Return CType(Me(Me.tablesp_AccountViewListing.MailingAddressColumn),String)
                    Catch e As Global.System.InvalidCastException
                        ' The two literals are joined with & into one constant message, so callers
                        ' see the same single sentence as for the other columns.
                        Throw New Global.System.Data.StrongTypingException("The value for column 'MailingAddress' in table 'sp_AccountViewListing' is DBNu"& _ 
                                "ll.", e)
                    End Try
                End Get
                Set
                    ' Assigning here clears any earlier SetMailingAddressNull, and
                    ' IsMailingAddressNull then returns False.
                    Me(Me.tablesp_AccountViewListing.MailingAddressColumn) = value
                End Set
            End Property
            
            ''' <summary>
            ''' OriCode is read and written as text, with no lookup or check against other columns
            ''' of the row.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Property OriCode() As String
                Get
                    Try 
                        ' Reading OriCode from a row whose OriCode cell is DBNull throws. Callers
                        ' that display optional data should branch on IsOriCodeNull first.
                        Return CType(Me(Me.tablesp_AccountViewListing.OriCodeColumn),String)
                    Catch e As Global.System.InvalidCastException
                        Throw New Global.System.Data.StrongTypingException("The value for column 'OriCode' in table 'sp_AccountViewListing' is DBNull.", e)
                    End Try
                End Get
                Set
                    Me(Me.tablesp_AccountViewListing.OriCodeColumn) = value
                End Set
            End Property
            
            ''' <summary>
            ''' AccountCAT is exposed as a plain string, and no set of allowed values is enforced
            ''' here.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Property AccountCAT() As String
                Get
                    Try 
                        Return CType(Me(Me.tablesp_AccountViewListing.AccountCATColumn),String)
                    Catch e As Global.System.InvalidCastException
                        ' The exception type is StrongTypingException regardless of column, so one
                        ' Catch for that type covers every property of this row.
                        Throw New Global.System.Data.StrongTypingException("The value for column 'AccountCAT' in table 'sp_AccountViewListing' is DBNull.", e)
                    End Try
                End Get
                Set
                    Me(Me.tablesp_AccountViewListing.AccountCATColumn) = value
                End Set
            End Property
            
            ''' <summary>
            ''' The lower-case tagID name carries through the property, the column accessor
            ''' tagIDColumn, and the IstagIDNull/SettagIDNull pair.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Property tagID() As String
                Get
                    Try 
                        Return CType(Me(Me.tablesp_AccountViewListing.tagIDColumn),String)
                    Catch e As Global.System.InvalidCastException
                        Throw New Global.System.Data.StrongTypingException("The value for column 'tagID' in table 'sp_AccountViewListing' is DBNull.", e)
                    End Try
                End Get
                Set
                    ' Assigning a value inside an open BeginEdit only sets the proposed version.
                    ' Other readers see it once EndEdit runs, and CancelEdit drops it.
                    Me(Me.tablesp_AccountViewListing.tagIDColumn) = value
                End Set
            End Property
            
            ''' <summary>
            ''' This null test has no matching typed property on this row. Callers reach the
            ''' qFundCode value through the indexer and use this method to guard the read.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Function IsqFundCodeNull() As Boolean
                ' DataRow.IsNull returns True only for DBNull, so an empty string or a zero in the
                ' cell counts as present.
                Return Me.IsNull(Me.tablesp_AccountViewListing.qFundCodeColumn)
            End Function
            
            ''' <summary>
            ''' SetqFundCodeNull stores DBNull in qFundCode. Convert.DBNull is the same singleton as
            ''' DBNull.Value.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Sub SetqFundCodeNull()
                ' The store goes through the indexer, so it is tracked like any other edit, and
                ' RejectChanges puts the previous value back.
                Me(Me.tablesp_AccountViewListing.qFundCodeColumn) = Global.System.Convert.DBNull
            End Sub
            
            ''' <summary>
            ''' The AgentCode null test does no cast, so unlike the property getters it never throws
            ''' StrongTypingException.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Function IsAgentCodeNull() As Boolean
                Return Me.IsNull(Me.tablesp_AccountViewListing.AgentCodeColumn)
            End Function
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Sub SetAgentCodeNull()
                ' After this call IsAgentCodeNull returns True until a non-null value is written
                ' to the column.
                Me(Me.tablesp_AccountViewListing.AgentCodeColumn) = Global.System.Convert.DBNull
            End Sub
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Function IsqStockCodeNull() As Boolean
                ' The check reads the proposed value during an open edit and the current value
                ' otherwise, matching what the indexer would return.
                Return Me.IsNull(Me.tablesp_AccountViewListing.qStockCodeColumn)
            End Function
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Sub SetqStockCodeNull()
                ' Storing DBNull raises the same column-changing and column-changed events as a
                ' normal assignment.
                Me(Me.tablesp_AccountViewListing.qStockCodeColumn) = Global.System.Convert.DBNull
            End Sub
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Function IsUnitsNull() As Boolean
                ' Units is tested for DBNull directly. A numeric zero is a real value, so 0 gives
                ' False here.
                Return Me.IsNull(Me.tablesp_AccountViewListing.UnitsColumn)
            End Function
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Sub SetUnitsNull()
                ' Clearing Units marks an Unchanged row as Modified, just as assigning a number
                ' would.
                Me(Me.tablesp_AccountViewListing.UnitsColumn) = Global.System.Convert.DBNull
            End Sub
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Function IsCostNull() As Boolean
                ' Cost can be tested without knowing its stored type, since IsNull does not
                ' convert the cell.
                Return Me.IsNull(Me.tablesp_AccountViewListing.CostColumn)
            End Function
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Sub SetCostNull()
                ' Sets Cost to DBNull. Any later read through the indexer returns DBNull until the
                ' cell is written again.
                Me(Me.tablesp_AccountViewListing.CostColumn) = Global.System.Convert.DBNull
            End Sub
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Function IsValueNull() As Boolean
                ' Test Value here first: a read that casts the cell to a number throws if this
                ' returns True.
                Return Me.IsNull(Me.tablesp_AccountViewListing.ValueColumn)
            End Function
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Sub SetValueNull()
                ' Clearing Value does not touch Cost or Units; each column is cleared
                ' independently.
                Me(Me.tablesp_AccountViewListing.ValueColumn) = Global.System.Convert.DBNull
            End Sub
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Function IsCloseDateNull() As Boolean
                ' CloseDate is checked for DBNull only. A date value of any kind, including the
                ' minimum date, counts as present.
                Return Me.IsNull(Me.tablesp_AccountViewListing.CloseDateColumn)
            End Function
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Sub SetCloseDateNull()
                ' Storing DBNull is the way to record a missing CloseDate, since a date value has
                ' no Nothing state to rely on.
                Me(Me.tablesp_AccountViewListing.CloseDateColumn) = Global.System.Convert.DBNull
            End Sub
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Function IsFundNameNull() As Boolean
                ' FundName null test for this table. The client listing row has its own FundName
                ' with a typed getter.
                Return Me.IsNull(Me.tablesp_AccountViewListing.FundNameColumn)
            End Function
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Sub SetFundNameNull()
                ' Resets FundName to DBNull without validation. Any rule about the column allowing
                ' nulls comes from the table definition.
                Me(Me.tablesp_AccountViewListing.FundNameColumn) = Global.System.Convert.DBNull
            End Sub
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Function IsPrincipalNull() As Boolean
                ' Principal and PrincipalType have separate null flags, so one can be DBNull while
                ' the other holds a value.
                Return Me.IsNull(Me.tablesp_AccountViewListing.PrincipalColumn)
            End Function
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Sub SetPrincipalNull()
                ' Clearing Principal leaves PrincipalType as it was; nothing here keeps the two in
                ' step.
                Me(Me.tablesp_AccountViewListing.PrincipalColumn) = Global.System.Convert.DBNull
            End Sub
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Function IsPrincipalTypeNull() As Boolean
                ' Returns True only when PrincipalType holds DBNull.
                Return Me.IsNull(Me.tablesp_AccountViewListing.PrincipalTypeColumn)
            End Function
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Sub SetPrincipalTypeNull()
                ' Writes DBNull to PrincipalType through the indexer, so row state and events
                ' update as for any edit.
                Me(Me.tablesp_AccountViewListing.PrincipalTypeColumn) = Global.System.Convert.DBNull
            End Sub
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Function IsFirstnameNull() As Boolean
                ' Firstname is tested here, while the row's name properties are Surname and
                ' Othername; this check covers the Firstname column only.
                Return Me.IsNull(Me.tablesp_AccountViewListing.FirstnameColumn)
            End Function
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Sub SetFirstnameNull()
                ' Clears Firstname alone, leaving Surname and Othername untouched.
                Me(Me.tablesp_AccountViewListing.FirstnameColumn) = Global.System.Convert.DBNull
            End Sub
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Function IsSurnameNull() As Boolean
                ' Pairs with the Surname property. Because that getter throws on DBNull instead of
                ' returning Nothing, test here before reading.
                Return Me.IsNull(Me.tablesp_AccountViewListing.SurnameColumn)
            End Function
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Sub SetSurnameNull()
                ' After this call IsSurnameNull is True and reading Surname throws, until Surname
                ' is assigned again.
                Me(Me.tablesp_AccountViewListing.SurnameColumn) = Global.System.Convert.DBNull
            End Sub
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Function IsOthernameNull() As Boolean
                ' Guard for the Othername getter. A row where the second name was never supplied
                ' returns True here.
                Return Me.IsNull(Me.tablesp_AccountViewListing.OthernameColumn)
            End Function
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Sub SetOthernameNull()
                ' Clearing Othername goes through the indexer, so DataTable.GetChanges will
                ' include this row if it was Unchanged.
                Me(Me.tablesp_AccountViewListing.OthernameColumn) = Global.System.Convert.DBNull
            End Sub
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Function IsTelNull() As Boolean
                ' True when Tel holds DBNull. An empty string stored in Tel gives False, so
                ' callers that treat blank as missing must test both.
                Return Me.IsNull(Me.tablesp_AccountViewListing.TelColumn)
            End Function
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Sub SetTelNull()
                ' Clearing Tel is distinct from assigning an empty string; only this call makes
                ' IsTelNull return True.
                Me(Me.tablesp_AccountViewListing.TelColumn) = Global.System.Convert.DBNull
            End Sub
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Function IsEmailNull() As Boolean
                ' Guard for the Email getter, which throws on DBNull rather than returning an
                ' empty string.
                Return Me.IsNull(Me.tablesp_AccountViewListing.EmailColumn)
            End Function
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Sub SetEmailNull()
                ' Stores DBNull in Email, and the earlier value stays recoverable through
                ' RejectChanges until AcceptChanges runs.
                Me(Me.tablesp_AccountViewListing.EmailColumn) = Global.System.Convert.DBNull
            End Sub
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Function IsMailingAddressNull() As Boolean
                ' Guard for the MailingAddress getter, with the same DBNull contract as the other
                ' string columns.
                Return Me.IsNull(Me.tablesp_AccountViewListing.MailingAddressColumn)
            End Function
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Sub SetMailingAddressNull()
                ' Clears MailingAddress, after which IsMailingAddressNull returns True.
                Me(Me.tablesp_AccountViewListing.MailingAddressColumn) = Global.System.Convert.DBNull
            End Sub
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Function IsOriCodeNull() As Boolean
                ' Test before reading OriCode; True here means the getter would throw.
                Return Me.IsNull(Me.tablesp_AccountViewListing.OriCodeColumn)
            End Function
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Sub SetOriCodeNull()
                ' Clears OriCode through the indexer, so the change is tracked and reversible.
                Me(Me.tablesp_AccountViewListing.OriCodeColumn) = Global.System.Convert.DBNull
            End Sub
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Function IsAccountCATNull() As Boolean
                ' AccountCAT null test. A category holding any string, even a blank one, returns
                ' False.
                Return Me.IsNull(Me.tablesp_AccountViewListing.AccountCATColumn)
            End Function
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Sub SetAccountCATNull()
                ' Resets AccountCAT to DBNull, after which the typed getter throws until it is
                ' reassigned.
                Me(Me.tablesp_AccountViewListing.AccountCATColumn) = Global.System.Convert.DBNull
            End Sub
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Function IstagIDNull() As Boolean
                ' Guard for the tagID getter.
                Return Me.IsNull(Me.tablesp_AccountViewListing.tagIDColumn)
            End Function
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Sub SettagIDNull()
                ' Clears tagID through the indexer, like every SetXxxNull method in this row
                ' class.
                Me(Me.tablesp_AccountViewListing.tagIDColumn) = Global.System.Convert.DBNull
            End Sub
        End Class
        
        '''<summary>
        '''Represents strongly named DataRow class.
        '''</summary>
        Partial Public Class sp_ClientViewListingRow
            Inherits Global.System.Data.DataRow
            
            ''' <summary>
            ''' Rows are built only through a DataRowBuilder supplied by the owning table. The
            ''' Friend scope keeps code outside this assembly from calling the constructor directly.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
                ' The base constructor must run first because it binds the row to its table, and
                ' the next line reads that table through Me.Table.
                MyBase.New(rb)
                ' Caches the owning table as its typed class so every accessor reaches column
                ' objects without a cast per call. If the builder came from a table of another
                ' type, this CType throws InvalidCastException and no row is made.
                Me.tablesp_ClientViewListing = CType(Me.Table,sp_ClientViewListingDataTable)
            End Sub
            
            ''' <summary>
            ''' FundCode reads and writes the FundCode column of this client listing row, and throws
            ''' StrongTypingException when the cell is DBNull.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Property FundCode() As String
                Get
                    Try 
                        ' The cell is cast straight to String, so a missing fund code surfaces as
                        ' an exception here rather than as Nothing.
                        Return CType(Me(Me.tablesp_ClientViewListing.FundCodeColumn),String)
                    Catch e As Global.System.InvalidCastException
                        Throw New Global.System.Data.StrongTypingException("The value for column 'FundCode' in table 'sp_ClientViewListing' is DBNull.", e)
                    End Try
                End Get
                Set
                    ' Writes through the indexer, marking an Unchanged row as Modified and raising
                    ' the table's column events.
                    Me(Me.tablesp_ClientViewListing.FundCodeColumn) = value
                End Set
            End Property
            
            ''' <summary>
            ''' ProductType is text, with no list of allowed product types checked here.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Property ProductType() As String
                Get
                    Try 
                        Return CType(Me(Me.tablesp_ClientViewListing.ProductTypeColumn),String)
                    Catch e As Global.System.InvalidCastException
                        ' Like every getter in this class, only InvalidCastException is caught and
                        ' rewrapped, with the original kept as InnerException.
                        Throw New Global.System.Data.StrongTypingException("The value for column 'ProductType' in table 'sp_ClientViewListing' is DBNull.", e)
                    End Try
                End Get
                Set
                    Me(Me.tablesp_ClientViewListing.ProductTypeColumn) = value
                End Set
            End Property
            
            ''' <summary>
            ''' StockCode has its own null test, IsStockCodeNull, below; call it first if the
            ''' procedure can return rows without a stock.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Property StockCode() As String
                Get
                    Try 
                        Return CType(Me(Me.tablesp_ClientViewListing.StockCodeColumn),String)
                    Catch e As Global.System.InvalidCastException
                        Throw New Global.System.Data.StrongTypingException("The value for column 'StockCode' in table 'sp_ClientViewListing' is DBNull.", e)
                    End Try
                End Get
                Set
                    Me(Me.tablesp_ClientViewListing.StockCodeColumn) = value
                End Set
            End Property
            
            ''' <summary>
            ''' AgentCode is stored as given, so comparing codes is plain string comparison and
            ''' depends on how the values were written.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Property AgentCode() As String
                Get
                    Try 
                        Return CType(Me(Me.tablesp_ClientViewListing.AgentCodeColumn),String)
                    Catch e As Global.System.InvalidCastException
                        Throw New Global.System.Data.StrongTypingException("The value for column 'AgentCode' in table 'sp_ClientViewListing' is DBNull.", e)
                    End Try
                End Get
                Set
                    Me(Me.tablesp_ClientViewListing.AgentCodeColumn) = value
                End Set
            End Property
            
            ''' <summary>
            ''' FundName here belongs to the client listing table. It is separate from the account
            ''' listing row's FundName column, even though the names match.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Property FundName() As String
                Get
                    Try 
                        Return CType(Me(Me.tablesp_ClientViewListing.FundNameColumn),String)
                    Catch e As Global.System.InvalidCastException
                        Throw New Global.System.Data.StrongTypingException("The value for column 'FundName' in table 'sp_ClientViewListing' is DBNull.", e)
                    End Try
                End Get
                Set
                    Me(Me.tablesp_ClientViewListing.FundNameColumn) = value
                End Set
            End Property
            
            ''' <summary>
            ''' StockName is read from its own cell and is not looked up from StockCode.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Property StockName() As String
                Get
                    Try 
                        Return CType(Me(Me.tablesp_ClientViewListing.StockNameColumn),String)
                    Catch e As Global.System.InvalidCastException
                        Throw New Global.System.Data.StrongTypingException("The value for column 'StockName' in table 'sp_ClientViewListing' is DBNull.", e)
                    End Try
                End Get
                Set
                    Me(Me.tablesp_ClientViewListing.StockNameColumn) = value
                End Set
            End Property
            
            ''' <summary>
            ''' AgentName is independent of AgentCode; setting one does not update the other.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Property AgentName() As String
                Get
                    Try 
                        Return CType(Me(Me.tablesp_ClientViewListing.AgentNameColumn),String)
                    Catch e As Global.System.InvalidCastException
                        Throw New Global.System.Data.StrongTypingException("The value for column 'AgentName' in table 'sp_ClientViewListing' is DBNull.", e)
                    End Try
                End Get
                Set
                    Me(Me.tablesp_ClientViewListing.AgentNameColumn) = value
                End Set
            End Property
            
            ''' <summary>
            ''' TotalUnit returns Decimal, a value type with no Nothing. A DBNull cell can only
            ''' surface as an exception, so test with DataRow.IsNull on TotalUnitColumn before
            ''' reading.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Property TotalUnit() As Decimal
                Get
                    Try 
                        ' A stored Decimal unboxes directly. Another numeric type is converted by
                        ' Visual Basic rules, so a boxed Double 2.5 comes back as 2.5D, while
                        ' DBNull throws.
                        Return CType(Me(Me.tablesp_ClientViewListing.TotalUnitColumn),Decimal)
                    Catch e As Global.System.InvalidCastException
                        Throw New Global.System.Data.StrongTypingException("The value for column 'TotalUnit' in table 'sp_ClientViewListing' is DBNull.", e)
                    End Try
                End Get
                Set
                    ' The Decimal is boxed into the cell, and the column's storage decides whether
                    ' it accepts or converts the value.
                    Me(Me.tablesp_ClientViewListing.TotalUnitColumn) = value
                End Set
            End Property
            
            ''' <summary>
            ''' TotalCost is a Decimal read on its own. Nothing here derives it from TotalUnit or
            ''' from a price.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Property TotalCost() As Decimal
                Get
                    Try 
                        Return CType(Me(Me.tablesp_ClientViewListing.TotalCostColumn),Decimal)
                    Catch e As Global.System.InvalidCastException
                        Throw New Global.System.Data.StrongTypingException("The value for column 'TotalCost' in table 'sp_ClientViewListing' is DBNull.", e)
                    End Try
                End Get
                Set
                    Me(Me.tablesp_ClientViewListing.TotalCostColumn) = value
                End Set
            End Property
            
            ''' <summary>
            ''' TotalValue comes from its own cell and is not computed from TotalUnit and PriceCurr.
            ''' It agrees with them only as far as the stored data does.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Property TotalValue() As Decimal
                Get
                    Try 
                        ' Decimal keeps base-ten amounts exact, so 0.10 + 0.20 read from these
                        ' cells sums to exactly 0.30.
                        Return CType(Me(Me.tablesp_ClientViewListing.TotalValueColumn),Decimal)
                    Catch e As Global.System.InvalidCastException
                        Throw New Global.System.Data.StrongTypingException("The value for column 'TotalValue' in table 'sp_ClientViewListing' is DBNull.", e)
                    End Try
                End Get
                Set
                    Me(Me.tablesp_ClientViewListing.TotalValueColumn) = value
                End Set
            End Property
            
            ''' <summary>
            ''' PriceCurr is Double while the totals are Decimal. Double stores 0.1 inexactly, so
            ''' convert with CDec before combining, for example CDec(PriceCurr) * TotalUnit.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Property PriceCurr() As Double
                Get
                    Try 
                        ' CType to Double unboxes a stored Double, and a DBNull cell throws
                        ' InvalidCastException, which is rewrapped below.
                        Return CType(Me(Me.tablesp_ClientViewListing.PriceCurrColumn),Double)
                    Catch e As Global.System.InvalidCastException
                        Throw New Global.System.Data.StrongTypingException("The value for column 'PriceCurr' in table 'sp_ClientViewListing' is DBNull.", e)
                    End Try
                End Get
                Set
                    ' Stores the Double as given; NaN and infinities are not filtered out here.
                    Me(Me.tablesp_ClientViewListing.PriceCurrColumn) = value
                End Set
            End Property
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Function IsFundCodeNull() As Boolean
                ' True only when FundCode holds DBNull, in which case the FundCode getter would
                ' throw.
                Return Me.IsNull(Me.tablesp_ClientViewListing.FundCodeColumn)
            End Function
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Sub SetFundCodeNull()
                ' Stores DBNull in FundCode; the next read through the typed property throws until
                ' a code is assigned.
                Me(Me.tablesp_ClientViewListing.FundCodeColumn) = Global.System.Convert.DBNull
            End Sub
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Function IsProductTypeNull() As Boolean
                ' Guard for the ProductType getter, with the same DBNull rule as the other string
                ' columns of this row.
                Return Me.IsNull(Me.tablesp_ClientViewListing.ProductTypeColumn)
            End Function
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Sub SetProductTypeNull()
                ' Clears ProductType through the indexer, so the edit is tracked and can be rolled
                ' back with RejectChanges.
                Me(Me.tablesp_ClientViewListing.ProductTypeColumn) = Global.System.Convert.DBNull
            End Sub
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Function IsStockCodeNull() As Boolean
                ' Test before reading StockCode, whose getter throws StrongTypingException when
                ' this returns True.
                Return Me.IsNull(Me.tablesp_ClientViewListing.StockCodeColumn)
            End Function
            
        End Class
        
    End Class
    
End Namespace
