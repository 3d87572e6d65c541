' Gives typed, per-column access to the rows of two stored-procedure result tables held in a
' DataSet, one for account listings and one for client listings. Each property reads or writes a
' row cell through the DataRow indexer, using the column object held by the row's typed table, and
' converts the boxed value to a CLR type. A cell holding DBNull cannot be converted, so the getter
' raises StrongTypingException instead of returning a default. Callers should therefore test the
' matching IsXNull function before reading a nullable column, and use SetXNull rather than a
' property setter to clear a cell back to DBNull.
Namespace RS_MatchingEngine
    
    Partial Public Class DsProGenBo
        Inherits Global.System.Data.DataSet
        
        Partial Public Class sp_AccountViewListingRow
            Inherits Global.System.Data.DataRow
            
            ''' <summary>
            ''' Read-write String view of the Surname cell. DebuggerNonUserCode makes the debugger
            ''' step over this accessor by default, so a break lands in the calling code rather than
            ''' here.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Property Surname() As String
                Get
                    ' The Try covers only the conversion, so any cast failure is reported against
                    ' this one column and not as a bare cast error.
                    Try 
                        ' The indexer returns the current value as Object, and CType converts it
                        ' to String. A text cell such as "Banda" comes back unchanged, while a
                        ' DBNull cell cannot become a String and raises InvalidCastException.
                        Return CType(Me(Me.tablesp_AccountViewListing.SurnameColumn),String)
                    Catch e As Global.System.InvalidCastException
                        ' The cast failure is rethrown as StrongTypingException with the original
                        ' kept as InnerException. A caller that wants an empty name instead must
                        ' test IsSurnameNull first and branch on it.
                        Throw New Global.System.Data.StrongTypingException("The value for column 'Surname' in table 'sp_AccountViewListing' is DBNull.", e)
                    End Try
                End Get
                Set
                    ' Writing through the indexer lets ADO.NET apply the column's type conversion,
                    ' constraints and change events. A row that was Unchanged becomes Modified,
                    ' and inside BeginEdit the value stays proposed until EndEdit.
                    Me(Me.tablesp_AccountViewListing.SurnameColumn) = value
                End Set
            End Property
            
            ''' <summary>
            ''' Same pattern as Surname. IsOthernameNull and SetOthernameNull further down are the
            ''' null-aware companions of this property.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Property Othername() As String
                Get
                    Try 
                        ' DBNull here raises InvalidCastException, which the Catch below
                        ' translates. Any other string content, including an empty string, passes
                        ' through unchanged.
                        Return CType(Me(Me.tablesp_AccountViewListing.OthernameColumn),String)
                    Catch e As Global.System.InvalidCastException
                        ' The message names both the column and the table, so a failure can be
                        ' traced to the exact cell without inspecting the row.
                        Throw New Global.System.Data.StrongTypingException("The value for column 'Othername' in table 'sp_AccountViewListing' is DBNull.", e)
                    End Try
                End Get
                Set
                    ' Assigning DBNull.Value is possible through this Object-typed indexer, but
                    ' SetOthernameNull states that intent explicitly.
                    Me(Me.tablesp_AccountViewListing.OthernameColumn) = value
                End Set
            End Property
            
            ''' <summary>
            ''' The phone value is kept as a String, so leading zeros, spaces or a leading plus sign
            ''' survive exactly as stored. This accessor applies no format check of its own.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Property Tel() As String
                Get
                    Try 
                        ' Returns the stored text as-is. For an empty Tel the caller should check
                        ' IsTelNull before calling this getter.
                        Return CType(Me(Me.tablesp_AccountViewListing.TelColumn),String)
                    Catch e As Global.System.InvalidCastException
                        ' Raised only when the conversion fails, which for a DBNull cell always
                        ' happens.
                        Throw New Global.System.Data.StrongTypingException("The value for column 'Tel' in table 'sp_AccountViewListing' is DBNull.", e)
                    End Try
                End Get
                Set
                    ' Any formatting rules for the number must be applied before this assignment,
                    ' because the setter writes the value verbatim.
                    Me(Me.tablesp_AccountViewListing.TelColumn) = value
                End Set
            End Property
            
            ''' <summary>
            ''' Email address text for the account row. It follows the same DBNull rule as the other
            ''' string columns.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Property Email() As String
                Get
                    Try 
                        ' A DBNull email cell fails this conversion and reaches the Catch, while a
                        ' non-null value is returned as stored.
                        Return CType(Me(Me.tablesp_AccountViewListing.EmailColumn),String)
                    Catch e As Global.System.InvalidCastException
                        Throw New Global.System.Data.StrongTypingException("The value for column 'Email' in table 'sp_AccountViewListing' is DBNull.", e)
                    End Try
                End Get
                Set
                    ' The setter does not check the address. The column's own MaxLength or
                    ' AllowDBNull settings are the only limits enforced when the value is
                    ' assigned.
                    Me(Me.tablesp_AccountViewListing.EmailColumn) = value
                End Set
            End Property
            
            ''' <summary>
            ''' Mailing address text. The value may contain line breaks or commas, and it is
            ''' returned exactly as stored.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Property MailingAddress() As String
                Get
                    Try 
                        ' Conversion of the boxed cell value. DBNull is the case that throws.
                        Return CType(Me(Me.tablesp_AccountViewListing.MailingAddressColumn),String)
                    Catch e As Global.System.InvalidCastException
                        ' The message literal is split over two lines with & _. The pieces are
                        ' joined into the same constant text the other columns use.
                        Throw New Global.System.Data.StrongTypingException("The value for column 'MailingAddress' in table 'sp_AccountViewListing' is DBNull"& _ 
                                ".", e)
                    End Try
                End Get
                Set
                    ' Stores the address in the row's current version, which the table's change
                    ' tracking then reports as modified.
                    Me(Me.tablesp_AccountViewListing.MailingAddressColumn) = value
                End Set
            End Property
            
            ''' <summary>
            ''' OriCode cell exposed as String, with the same throw-on-DBNull behaviour as its
            ''' neighbours.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Property OriCode() As String
                Get
                    Try 
                        ' A stored code like "A01" comes back as "A01", and a DBNull cell throws
                        ' through the Catch.
                        Return CType(Me(Me.tablesp_AccountViewListing.OriCodeColumn),String)
                    Catch e As Global.System.InvalidCastException
                        Throw New Global.System.Data.StrongTypingException("The value for column 'OriCode' in table 'sp_AccountViewListing' is DBNull.", e)
                    End Try
                End Get
                Set
                    ' Writes the code unchanged. Nothing here checks it against any list of known
                    ' codes.
                    Me(Me.tablesp_AccountViewListing.OriCodeColumn) = value
                End Set
            End Property
            
            ''' <summary>
            ''' AccountCAT cell, returned as String. The name is used exactly as the column defines
            ''' it.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Property AccountCAT() As String
                Get
                    Try 
                        ' Conversion step. A missing category, meaning DBNull, makes this throw
                        ' rather than yield Nothing.
                        Return CType(Me(Me.tablesp_AccountViewListing.AccountCATColumn),String)
                    Catch e As Global.System.InvalidCastException
                        Throw New Global.System.Data.StrongTypingException("The value for column 'AccountCAT' in table 'sp_AccountViewListing' is DBNull.", e)
                    End Try
                End Get
                Set
                    ' Assigning the category marks the row changed, exactly as for the other
                    ' setters.
                    Me(Me.tablesp_AccountViewListing.AccountCATColumn) = value
                End Set
            End Property
            
            ''' <summary>
            ''' tagID cell exposed as String. The lowercase prefix matches the column name.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Property tagID() As String
                Get
                    Try 
                        ' When the row was filled without a tag, the cell holds DBNull and this
                        ' conversion fails.
                        Return CType(Me(Me.tablesp_AccountViewListing.tagIDColumn),String)
                    Catch e As Global.System.InvalidCastException
                        Throw New Global.System.Data.StrongTypingException("The value for column 'tagID' in table 'sp_AccountViewListing' is DBNull.", e)
                    End Try
                End Get
                Set
                    ' Writes the tag value directly into the current row version.
                    Me(Me.tablesp_AccountViewListing.tagIDColumn) = value
                End Set
            End Property
            
            ''' <summary>
            ''' True when the qFundCode cell holds DBNull. Test this before reading the column's
            ''' value so a missing code does not surface as an exception.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Function IsqFundCodeNull() As Boolean
                ' DataRow.IsNull with a DataColumn argument checks the current version of the
                ' cell. It does not compare against an empty string or zero.
                Return Me.IsNull(Me.tablesp_AccountViewListing.qFundCodeColumn)
            End Function
            
            ''' <summary>
            ''' Clears qFundCode to DBNull. Afterwards IsqFundCodeNull returns True until a real
            ''' value is written.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Sub SetqFundCodeNull()
                ' Convert.DBNull is the same singleton as DBNull.Value. If the column has
                ' AllowDBNull set to False, ADO.NET rejects this assignment with
                ' NoNullAllowedException.
                Me(Me.tablesp_AccountViewListing.qFundCodeColumn) = Global.System.Convert.DBNull
            End Sub
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Function IsAgentCodeNull() As Boolean
                ' True when AgentCode is DBNull, meaning the row has no agent value at all, which
                ' is different from an empty string.
                Return Me.IsNull(Me.tablesp_AccountViewListing.AgentCodeColumn)
            End Function
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Sub SetAgentCodeNull()
                ' Stores DBNull in AgentCode so the absence is explicit rather than an empty
                ' string.
                Me(Me.tablesp_AccountViewListing.AgentCodeColumn) = Global.System.Convert.DBNull
            End Sub
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Function IsqStockCodeNull() As Boolean
                ' Null test for qStockCode, used as a guard in the same way as IsqFundCodeNull.
                Return Me.IsNull(Me.tablesp_AccountViewListing.qStockCodeColumn)
            End Function
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Sub SetqStockCodeNull()
                ' Resets qStockCode to DBNull. A later read of that cell through a typed getter
                ' would then throw.
                Me(Me.tablesp_AccountViewListing.qStockCodeColumn) = Global.System.Convert.DBNull
            End Sub
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Function IsUnitsNull() As Boolean
                ' Lets callers tell "no units recorded" apart from a units value of zero. A
                ' numeric getter cannot express that distinction because it must return a number
                ' or throw.
                Return Me.IsNull(Me.tablesp_AccountViewListing.UnitsColumn)
            End Function
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Sub SetUnitsNull()
                ' Example: after SetUnitsNull, IsUnitsNull returns True, and summing Units over
                ' rows must skip this row or treat it as zero by the caller's own choice.
                Me(Me.tablesp_AccountViewListing.UnitsColumn) = Global.System.Convert.DBNull
            End Sub
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Function IsCostNull() As Boolean
                ' DBNull test for Cost, to run before any arithmetic on that cell.
                Return Me.IsNull(Me.tablesp_AccountViewListing.CostColumn)
            End Function
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Sub SetCostNull()
                ' Marks the cost as unknown rather than zero, and the change is tracked like any
                ' other edit.
                Me(Me.tablesp_AccountViewListing.CostColumn) = Global.System.Convert.DBNull
            End Sub
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Function IsValueNull() As Boolean
                ' DBNull test for Value. The method name comes from the column name, not from the
                ' Value keyword.
                Return Me.IsNull(Me.tablesp_AccountViewListing.ValueColumn)
            End Function
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Sub SetValueNull()
                ' Clears Value to DBNull. The row's RowState reflects this as a modification.
                Me(Me.tablesp_AccountViewListing.ValueColumn) = Global.System.Convert.DBNull
            End Sub
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Function IsCloseDateNull() As Boolean
                ' True when CloseDate is DBNull, which lets a caller treat the account as having
                ' no recorded close date.
                Return Me.IsNull(Me.tablesp_AccountViewListing.CloseDateColumn)
            End Function
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Sub SetCloseDateNull()
                ' Writes DBNull into CloseDate. There is no sentinel date, so callers must test
                ' IsCloseDateNull instead of comparing against a default DateTime.
                Me(Me.tablesp_AccountViewListing.CloseDateColumn) = Global.System.Convert.DBNull
            End Sub
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Function IsFundNameNull() As Boolean
                ' DBNull test for FundName in the account listing table.
                Return Me.IsNull(Me.tablesp_AccountViewListing.FundNameColumn)
            End Function
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Sub SetFundNameNull()
                ' Clears FundName to DBNull.
                Me(Me.tablesp_AccountViewListing.FundNameColumn) = Global.System.Convert.DBNull
            End Sub
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Function IsPrincipalNull() As Boolean
                ' DBNull test for Principal.
                Return Me.IsNull(Me.tablesp_AccountViewListing.PrincipalColumn)
            End Function
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Sub SetPrincipalNull()
                ' Clears Principal. Together with SetPrincipalTypeNull below, this can leave both
                ' principal columns empty.
                Me(Me.tablesp_AccountViewListing.PrincipalColumn) = Global.System.Convert.DBNull
            End Sub
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Function IsPrincipalTypeNull() As Boolean
                ' DBNull test for PrincipalType, which is checked independently of Principal.
                ' Either column can be null on its own.
                Return Me.IsNull(Me.tablesp_AccountViewListing.PrincipalTypeColumn)
            End Function
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Sub SetPrincipalTypeNull()
                ' Clears PrincipalType to DBNull.
                Me(Me.tablesp_AccountViewListing.PrincipalTypeColumn) = Global.System.Convert.DBNull
            End Sub
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Function IsFirstnameNull() As Boolean
                ' DBNull test for Firstname, a column separate from Surname and Othername.
                Return Me.IsNull(Me.tablesp_AccountViewListing.FirstnameColumn)
            End Function
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Sub SetFirstnameNull()
                ' Clears Firstname to DBNull.
                Me(Me.tablesp_AccountViewListing.FirstnameColumn) = Global.System.Convert.DBNull
            End Sub
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Function IsSurnameNull() As Boolean
                ' Guard for the Surname property above. When this returns True, reading Surname
                ' throws StrongTypingException.
                Return Me.IsNull(Me.tablesp_AccountViewListing.SurnameColumn)
            End Function
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Sub SetSurnameNull()
                ' After this call, IsSurnameNull returns True and the Surname getter throws until
                ' a value is assigned again.
                Me(Me.tablesp_AccountViewListing.SurnameColumn) = Global.System.Convert.DBNull
            End Sub
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Function IsOthernameNull() As Boolean
                ' Guard for the Othername getter.
                Return Me.IsNull(Me.tablesp_AccountViewListing.OthernameColumn)
            End Function
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Sub SetOthernameNull()
                ' Clears Othername, and the Othername getter throws until a new value is set.
                Me(Me.tablesp_AccountViewListing.OthernameColumn) = Global.System.Convert.DBNull
            End Sub
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Function IsTelNull() As Boolean
                ' Guard for the Tel getter. A DBNull phone reads as an exception, not as an empty
                ' string.
                Return Me.IsNull(Me.tablesp_AccountViewListing.TelColumn)
            End Function
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Sub SetTelNull()
                ' Clears Tel to DBNull, which is distinct from setting Tel to an empty string.
                Me(Me.tablesp_AccountViewListing.TelColumn) = Global.System.Convert.DBNull
            End Sub
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Function IsEmailNull() As Boolean
                ' Guard for the Email getter.
                Return Me.IsNull(Me.tablesp_AccountViewListing.EmailColumn)
            End Function
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Sub SetEmailNull()
                ' Clears Email to DBNull.
                Me(Me.tablesp_AccountViewListing.EmailColumn) = Global.System.Convert.DBNull
            End Sub
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Function IsMailingAddressNull() As Boolean
                ' Guard for the MailingAddress getter.
                Return Me.IsNull(Me.tablesp_AccountViewListing.MailingAddressColumn)
            End Function
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Sub SetMailingAddressNull()
                ' Clears MailingAddress to DBNull.
                Me(Me.tablesp_AccountViewListing.MailingAddressColumn) = Global.System.Convert.DBNull
            End Sub
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Function IsOriCodeNull() As Boolean
                ' Guard for the OriCode getter.
                Return Me.IsNull(Me.tablesp_AccountViewListing.OriCodeColumn)
            End Function
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Sub SetOriCodeNull()
                ' Clears OriCode to DBNull.
                Me(Me.tablesp_AccountViewListing.OriCodeColumn) = Global.System.Convert.DBNull
            End Sub
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Function IsAccountCATNull() As Boolean
                ' Guard for the AccountCAT getter.
                Return Me.IsNull(Me.tablesp_AccountViewListing.AccountCATColumn)
            End Function
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Sub SetAccountCATNull()
                ' Clears AccountCAT to DBNull.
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
                ' Clears tagID to DBNull. IstagIDNull then reports True.
                Me(Me.tablesp_AccountViewListing.tagIDColumn) = Global.System.Convert.DBNull
            End Sub
        End Class
        
        '''<summary>
        '''Represents strongly named DataRow class.
        '''</summary>
        Partial Public Class sp_ClientViewListingRow
            Inherits Global.System.Data.DataRow
            
            ''' <summary>
            ''' Friend visibility keeps code outside the assembly from constructing rows directly.
            ''' Rows come from the owning table's row-creation path, which supplies the
            ''' DataRowBuilder carrying the table and record slot.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
                ' The base constructor must run first because it binds the row to its table. Until
                ' it has run, Me.Table is not available to the next line.
                MyBase.New(rb)
                ' Caches the table as its typed class so every accessor can reach its column
                ' objects without casting again. If the builder's table were of another type,
                ' CType would throw InvalidCastException here.
                Me.tablesp_ClientViewListing = CType(Me.Table,sp_ClientViewListingDataTable)
            End Sub
            
            ''' <summary>
            ''' FundCode cell of the client listing, exposed as String. It is read through the typed
            ''' table cached by the constructor.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Property FundCode() As String
                Get
                    Try 
                        ' A DBNull FundCode fails this conversion, so check IsFundCodeNull first
                        ' when the code may be missing.
                        Return CType(Me(Me.tablesp_ClientViewListing.FundCodeColumn),String)
                    Catch e As Global.System.InvalidCastException
                        ' The original cast error is kept as InnerException for diagnosis.
                        Throw New Global.System.Data.StrongTypingException("The value for column 'FundCode' in table 'sp_ClientViewListing' is DBNull.", e)
                    End Try
                End Get
                Set
                    ' Writes the fund code into the current row version and marks the row changed.
                    Me(Me.tablesp_ClientViewListing.FundCodeColumn) = value
                End Set
            End Property
            
            ''' <summary>
            ''' ProductType cell as String. The same throw-on-DBNull rule applies.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Property ProductType() As String
                Get
                    Try 
                        ' Conversion of the stored product type. DBNull is the case that fails.
                        Return CType(Me(Me.tablesp_ClientViewListing.ProductTypeColumn),String)
                    Catch e As Global.System.InvalidCastException
                        Throw New Global.System.Data.StrongTypingException("The value for column 'ProductType' in table 'sp_ClientViewListing' is DBNull.", e)
                    End Try
                End Get
                Set
                    ' Stores the product type verbatim.
                    Me(Me.tablesp_ClientViewListing.ProductTypeColumn) = value
                End Set
            End Property
            
            ''' <summary>
            ''' StockCode cell as String. IsStockCodeNull at the end of the class guards reads of
            ''' it.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Property StockCode() As String
                Get
                    Try 
                        ' A stored stock code is returned unchanged, and a DBNull cell leads to
                        ' the StrongTypingException below.
                        Return CType(Me(Me.tablesp_ClientViewListing.StockCodeColumn),String)
                    Catch e As Global.System.InvalidCastException
                        Throw New Global.System.Data.StrongTypingException("The value for column 'StockCode' in table 'sp_ClientViewListing' is DBNull.", e)
                    End Try
                End Get
                Set
                    ' Writes the stock code without checking it.
                    Me(Me.tablesp_ClientViewListing.StockCodeColumn) = value
                End Set
            End Property
            
            ''' <summary>
            ''' AgentCode for the client listing, a column of this table separate from the account
            ''' table's AgentCode.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Property AgentCode() As String
                Get
                    Try 
                        ' A DBNull cell raises InvalidCastException here, and the Catch converts
                        ' it.
                        Return CType(Me(Me.tablesp_ClientViewListing.AgentCodeColumn),String)
                    Catch e As Global.System.InvalidCastException
                        Throw New Global.System.Data.StrongTypingException("The value for column 'AgentCode' in table 'sp_ClientViewListing' is DBNull.", e)
                    End Try
                End Get
                Set
                    ' Stores the agent code as given.
                    Me(Me.tablesp_ClientViewListing.AgentCodeColumn) = value
                End Set
            End Property
            
            ''' <summary>
            ''' FundName cell as String.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Property FundName() As String
                Get
                    Try 
                        ' Throws through the Catch when FundName is DBNull.
                        Return CType(Me(Me.tablesp_ClientViewListing.FundNameColumn),String)
                    Catch e As Global.System.InvalidCastException
                        Throw New Global.System.Data.StrongTypingException("The value for column 'FundName' in table 'sp_ClientViewListing' is DBNull.", e)
                    End Try
                End Get
                Set
                    ' Writes the fund name as given.
                    Me(Me.tablesp_ClientViewListing.FundNameColumn) = value
                End Set
            End Property
            
            ''' <summary>
            ''' StockName cell as String.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Property StockName() As String
                Get
                    Try 
                        ' Throws through the Catch when StockName is DBNull.
                        Return CType(Me(Me.tablesp_ClientViewListing.StockNameColumn),String)
                    Catch e As Global.System.InvalidCastException
                        Throw New Global.System.Data.StrongTypingException("The value for column 'StockName' in table 'sp_ClientViewListing' is DBNull.", e)
                    End Try
                End Get
                Set
                    ' Writes the stock name as given.
                    Me(Me.tablesp_ClientViewListing.StockNameColumn) = value
                End Set
            End Property
            
            ''' <summary>
            ''' AgentName cell as String.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Property AgentName() As String
                Get
                    Try 
                        ' Throws through the Catch when AgentName is DBNull.
                        Return CType(Me(Me.tablesp_ClientViewListing.AgentNameColumn),String)
                    Catch e As Global.System.InvalidCastException
                        Throw New Global.System.Data.StrongTypingException("The value for column 'AgentName' in table 'sp_ClientViewListing' is DBNull.", e)
                    End Try
                End Get
                Set
                    ' Writes the agent name as given.
                    Me(Me.tablesp_ClientViewListing.AgentNameColumn) = value
                End Set
            End Property
            
            ''' <summary>
            ''' TotalUnit as Decimal. Because Decimal is a value type with no null, a DBNull cell
            ''' cannot map to any return value, so the getter throws rather than returning 0.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Property TotalUnit() As Decimal
                Get
                    Try 
                        ' Example: a cell holding 150.2500D returns 150.2500, and a cell holding
                        ' 0D returns 0. A DBNull cell fails the Decimal conversion with
                        ' InvalidCastException.
                        Return CType(Me(Me.tablesp_ClientViewListing.TotalUnitColumn),Decimal)
                    Catch e As Global.System.InvalidCastException
                        ' The thrown StrongTypingException is how a caller learns the total is
                        ' missing rather than zero.
                        Throw New Global.System.Data.StrongTypingException("The value for column 'TotalUnit' in table 'sp_ClientViewListing' is DBNull.", e)
                    End Try
                End Get
                Set
                    ' The Decimal is boxed into the row. Decimal keeps exact base-10 digits, so
                    ' 0.1 is stored exactly.
                    Me(Me.tablesp_ClientViewListing.TotalUnitColumn) = value
                End Set
            End Property
            
            ''' <summary>
            ''' TotalCost as Decimal, with the same missing-versus-zero rule as TotalUnit.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Property TotalCost() As Decimal
                Get
                    Try 
                        ' Converts the boxed total cost. DBNull throws.
                        Return CType(Me(Me.tablesp_ClientViewListing.TotalCostColumn),Decimal)
                    Catch e As Global.System.InvalidCastException
                        Throw New Global.System.Data.StrongTypingException("The value for column 'TotalCost' in table 'sp_ClientViewListing' is DBNull.", e)
                    End Try
                End Get
                Set
                    ' Stores the exact decimal cost.
                    Me(Me.tablesp_ClientViewListing.TotalCostColumn) = value
                End Set
            End Property
            
            ''' <summary>
            ''' TotalValue as Decimal, with the same missing-versus-zero rule as TotalUnit.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Property TotalValue() As Decimal
                Get
                    Try 
                        ' Converts the boxed total value. DBNull throws.
                        Return CType(Me(Me.tablesp_ClientViewListing.TotalValueColumn),Decimal)
                    Catch e As Global.System.InvalidCastException
                        Throw New Global.System.Data.StrongTypingException("The value for column 'TotalValue' in table 'sp_ClientViewListing' is DBNull.", e)
                    End Try
                End Get
                Set
                    ' Stores the exact decimal value.
                    Me(Me.tablesp_ClientViewListing.TotalValueColumn) = value
                End Set
            End Property
            
            ''' <summary>
            ''' PriceCurr is Double, unlike the Decimal totals. Binary floating point stores a price
            ''' like 0.1 only approximately, so a product with TotalUnit involves a type conversion
            ''' and possible rounding.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Property PriceCurr() As Double
                Get
                    Try 
                        ' Converts the boxed price to Double. DBNull throws as in the Decimal
                        ' getters.
                        Return CType(Me(Me.tablesp_ClientViewListing.PriceCurrColumn),Double)
                    Catch e As Global.System.InvalidCastException
                        Throw New Global.System.Data.StrongTypingException("The value for column 'PriceCurr' in table 'sp_ClientViewListing' is DBNull.", e)
                    End Try
                End Get
                Set
                    ' Stores the Double price. Any rounding already present in the Double is kept.
                    Me(Me.tablesp_ClientViewListing.PriceCurrColumn) = value
                End Set
            End Property
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Function IsFundCodeNull() As Boolean
                ' Guard for the FundCode getter of the client listing.
                Return Me.IsNull(Me.tablesp_ClientViewListing.FundCodeColumn)
            End Function
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Sub SetFundCodeNull()
                ' Clears FundCode to DBNull, and the FundCode getter throws until a value is set
                ' again.
                Me(Me.tablesp_ClientViewListing.FundCodeColumn) = Global.System.Convert.DBNull
            End Sub
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Function IsProductTypeNull() As Boolean
                ' Guard for the ProductType getter.
                Return Me.IsNull(Me.tablesp_ClientViewListing.ProductTypeColumn)
            End Function
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Sub SetProductTypeNull()
                ' Clears ProductType to DBNull.
                Me(Me.tablesp_ClientViewListing.ProductTypeColumn) = Global.System.Convert.DBNull
            End Sub
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Function IsStockCodeNull() As Boolean
                ' Guard for the StockCode getter. When it is True, reading StockCode raises
                ' StrongTypingException.
                Return Me.IsNull(Me.tablesp_ClientViewListing.StockCodeColumn)
            End Function
            
        End Class
        
    End Class
    
End Namespace
