' Provides strongly typed row access for two result tables in the DsProGenBo DataSet: one row
' class offers null tests and null setters for a few columns, and the other adds String, Decimal
' and Date properties for an account listing. Each member reaches its column through the typed
' table object that the row keeps in a field, then reads or writes the value with the row's column
' indexer. Reading a column that holds DBNull ends in a StrongTypingException, so callers test the
' matching Is...Null function before reading. Callers use the Set...Null sub to store DBNull,
' which the Decimal and Date setters cannot do. Listing rows are created only through their table,
' whose row creation supplies the DataRowBuilder that the constructor needs.
Namespace RS_WelneRio
    
    Partial Public Class DsProGenBo
        Inherits Global.System.Data.DataSet
        
        Partial Public Class sp_AccountMovementRow
            Inherits Global.System.Data.DataRow
            
            ''' <summary>
            ''' Reports whether qAssetAccType holds DBNull in the row's default version. Any stored
            ''' value, even an empty string, gives False, so only a true database null counts as
            ''' absent.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Function IsqAssetAccTypeNull() As Boolean
                ' Passing the DataColumn object rather than a column name skips a lookup by name.
                ' The column object comes from the typed table field of this row, so the test
                ' always targets this row's own table.
                Return Me.IsNull(Me.tablesp_AccountMovement.qAssetAccTypeColumn)
            End Function
            
            ''' <summary>
            ''' Stores DBNull in qAssetAccType. If the column does not allow nulls, ADO.NET rejects
            ''' this with NoNullAllowedException, either at the assignment or, inside a BeginEdit
            ''' block, when the edit ends.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Sub SetqAssetAccTypeNull()
                ' Writing through the indexer raises the table's ColumnChanging and ColumnChanged
                ' events. For an attached row that was Unchanged, it also moves RowState to
                ' Modified, so a later adapter update sends the cleared value.
                Me(Me.tablesp_AccountMovement.qAssetAccTypeColumn) = Global.System.Convert.DBNull
            End Sub
            
            ''' <summary>
            ''' Example: a row whose GLDescription holds "" returns False here. Only after
            ''' SetGLDescriptionNull, or a load that brought a database null, does it return True.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Function IsGLDescriptionNull() As Boolean
                ' The result reflects pending edits: during BeginEdit the default version is the
                ' proposed record, so a value cleared inside the edit already reads as null.
                Return Me.IsNull(Me.tablesp_AccountMovement.GLDescriptionColumn)
            End Function
            
            ''' <summary>
            ''' Use this rather than assigning an empty string when GLDescription should read as
            ''' absent, because the null test above distinguishes the two.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Sub SetGLDescriptionNull()
                ' Convert.DBNull is the same object as DBNull.Value, so this stores exactly what a
                ' database null loads as. IsGLDescriptionNull then returns True until a new value
                ' is written.
                Me(Me.tablesp_AccountMovement.GLDescriptionColumn) = Global.System.Convert.DBNull
            End Sub
            
            ''' <summary>
            ''' A row added with NewRow and never given a qRptGrp1ID value holds the column's
            ''' DefaultValue, which is DBNull unless the table sets another default. Such a row
            ''' returns True here.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Function IsqRptGrp1IDNull() As Boolean
                ' Checks the column object held by tablesp_AccountMovement, so the answer is for
                ' this row's own table even when other tables share column names.
                Return Me.IsNull(Me.tablesp_AccountMovement.qRptGrp1IDColumn)
            End Function
            
            ''' <summary>
            ''' Clears qRptGrp1ID to DBNull. Calling RejectChanges on the row afterwards restores
            ''' the value it held at the last AcceptChanges or load, so the clearing is undoable
            ''' until changes are accepted.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Sub SetqRptGrp1IDNull()
                ' The change is made on the row's current record and is not sent anywhere by
                ' itself. Persisting it needs an adapter update or other code that reads the row's
                ' changes.
                Me(Me.tablesp_AccountMovement.qRptGrp1IDColumn) = Global.System.Convert.DBNull
            End Sub
            
            ''' <summary>
            ''' Reads the default version of the row. On a row that has been marked Deleted there is
            ''' no such version, so this throws DeletedRowInaccessibleException instead of returning
            ''' a result.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Function IsAssetCodeDescriptionNull() As Boolean
                ' A False result guarantees that AssetCodeDescription holds a non-null value at
                ' the moment of the call. A later write or SetAssetCodeDescriptionNull can change
                ' that.
                Return Me.IsNull(Me.tablesp_AccountMovement.AssetCodeDescriptionColumn)
            End Function
            
            ''' <summary>
            ''' Clears AssetCodeDescription to DBNull. Setting a column on a Deleted row throws
            ''' DeletedRowInaccessibleException, so clear the value before calling Delete, not
            ''' after.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Sub SetAssetCodeDescriptionNull()
                ' Replaces whatever the column held, including an empty string. The previous value
                ' stays available as the Original version until AcceptChanges.
                Me(Me.tablesp_AccountMovement.AssetCodeDescriptionColumn) = Global.System.Convert.DBNull
            End Sub
        End Class
        
        '''<summary>
        '''Represents strongly named DataRow class.
        '''</summary>
        Partial Public Class sp_AccountViewListingRow
            Inherits Global.System.Data.DataRow
            
            ''' <summary>
            ''' Rows are built only by their table: the DataRowBuilder comes from the table's
            ''' row-creation path. This is why the constructor is Friend and takes no column values,
            ''' so code outside the assembly gets rows through NewRow.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
                ' The base constructor attaches the row to its table and allocates its record.
                ' Me.Table is not available until it has run, so the cast below must follow this
                ' call.
                MyBase.New(rb)
                ' Caching the table as its typed class lets the accessors below reach its
                ' DataColumn fields directly. The CType throws InvalidCastException if the
                ' builder's table is any other DataTable type.
                Me.tablesp_AccountViewListing = CType(Me.Table,sp_AccountViewListingDataTable)
            End Sub
            
            ''' <summary>
            ''' qFundCode reads as String and writes a String. Me(column) uses the row's default
            ''' version, which is the proposed value during BeginEdit and the current value
            ''' otherwise.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Property qFundCode() As String
                Get
                    ' Only InvalidCastException is caught; the VB conversion raises it when the
                    ' stored value is DBNull. Other exceptions, such as those from reading a
                    ' Deleted row, pass through unchanged.
                    Try 
                        ' Example: a row loaded with qFundCode "F01" returns "F01". The same row
                        ' after SetqFundCodeNull reaches the Catch instead of returning Nothing.
                        Return CType(Me(Me.tablesp_AccountViewListing.qFundCodeColumn),String)
                    Catch e As Global.System.InvalidCastException
                        ' The InvalidCastException is kept as the inner exception, so the
                        ' conversion message stays available alongside the column and table named
                        ' in the text.
                        Throw New Global.System.Data.StrongTypingException("The value for column 'qFundCode' in table 'sp_AccountViewListing' is DBNull.", e)
                    End Try
                End Get
                Set
                    ' Assigning value converts it to the column's DataType. A read-only column
                    ' throws ReadOnlyException here, and a string longer than the column's
                    ' MaxLength, when one is set, is rejected with an ArgumentException.
                    Me(Me.tablesp_AccountViewListing.qFundCodeColumn) = value
                End Set
            End Property
            
            ''' <summary>
            ''' AgentCode has no fallback value: a DBNull column makes the getter throw, so a caller
            ''' that shows it in a list should call IsAgentCodeNull and supply its own placeholder.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Property AgentCode() As String
                Get
                    Try 
                        ' The CType call turns the boxed column value into a String; for a stored
                        ' string no copy or trimming takes place.
                        Return CType(Me(Me.tablesp_AccountViewListing.AgentCodeColumn),String)
                    Catch e As Global.System.InvalidCastException
                        ' StrongTypingException derives from DataException, so a handler written
                        ' for DataException also catches this failure.
                        Throw New Global.System.Data.StrongTypingException("The value for column 'AgentCode' in table 'sp_AccountViewListing' is DBNull.", e)
                    End Try
                End Get
                Set
                    ' Writing a new string here clears a previous DBNull, so IsAgentCodeNull
                    ' returns False straight afterwards without any other call.
                    Me(Me.tablesp_AccountViewListing.AgentCodeColumn) = value
                End Set
            End Property
            
            ''' <summary>
            ''' qStockCode follows the read, cast and rethrow path of the other String columns. Its
            ''' presence is tested with IsqStockCodeNull.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Property qStockCode() As String
                Get
                    Try 
                        ' Example: a stored "ABC" returns "ABC", while a database null goes to the
                        ' Catch below. An empty string returns "" and does not throw.
                        Return CType(Me(Me.tablesp_AccountViewListing.qStockCodeColumn),String)
                    Catch e As Global.System.InvalidCastException
                        ' The message names both the column and the table, which identifies the
                        ' failing field when several listing columns are read in one loop.
                        Throw New Global.System.Data.StrongTypingException("The value for column 'qStockCode' in table 'sp_AccountViewListing' is DBNull.", e)
                    End Try
                End Get
                Set
                    ' After SetqStockCodeNull, assigning any string here makes IsqStockCodeNull
                    ' return False again; no separate reset call is needed.
                    Me(Me.tablesp_AccountViewListing.qStockCodeColumn) = value
                End Set
            End Property
            
            ''' <summary>
            ''' Units is a Decimal, a value type with no Nothing state that could mark absence.
            ''' DBNull is the only marker, and IsUnitsNull is the way to check it.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Property Units() As Decimal
                Get
                    Try 
                        ' CType unboxes the stored number. Example: a stored 12.5 returns 12.5D,
                        ' while DBNull cannot become a Decimal and lands in the Catch.
                        Return CType(Me(Me.tablesp_AccountViewListing.UnitsColumn),Decimal)
                    Catch e As Global.System.InvalidCastException
                        ' Callers summing Units over many rows must skip null rows with
                        ' IsUnitsNull first. One null row would otherwise stop the whole loop with
                        ' this exception.
                        Throw New Global.System.Data.StrongTypingException("The value for column 'Units' in table 'sp_AccountViewListing' is DBNull.", e)
                    End Try
                End Get
                Set
                    ' The parameter is a Decimal, so this setter can never store DBNull;
                    ' SetUnitsNull is the only way to clear the column.
                    Me(Me.tablesp_AccountViewListing.UnitsColumn) = value
                End Set
            End Property
            
            ''' <summary>
            ''' Cost shares the Decimal rules of Units: no null state in the returned type, and an
            ''' exception instead of zero when the column is DBNull.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Property Cost() As Decimal
                Get
                    Try 
                        ' Example: with Cost 100 and Units 4 both present, the two getters return
                        ' 100D and 4D. If either column is DBNull, its getter throws before any
                        ' arithmetic can use it.
                        Return CType(Me(Me.tablesp_AccountViewListing.CostColumn),Decimal)
                    Catch e As Global.System.InvalidCastException
                        Throw New Global.System.Data.StrongTypingException("The value for column 'Cost' in table 'sp_AccountViewListing' is DBNull.", e)
                    End Try
                End Get
                Set
                    ' Storing 0 here is a real amount, distinct from DBNull, and IsCostNull
                    ' returns False for it.
                    Me(Me.tablesp_AccountViewListing.CostColumn) = value
                End Set
            End Property
            
            ''' <summary>
            ''' Value is the Decimal column named Value. Reads and writes use ValueColumn from the
            ''' typed table like the other numeric columns.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Property Value() As Decimal
                Get
                    Try 
                        ' Example: a stored 250.75 returns 250.75D; a database null throws and is
                        ' rewrapped below.
                        Return CType(Me(Me.tablesp_AccountViewListing.ValueColumn),Decimal)
                    Catch e As Global.System.InvalidCastException
                        ' The rewrapped exception keeps the same text pattern as the other
                        ' columns, so handlers can treat every listing column alike.
                        Throw New Global.System.Data.StrongTypingException("The value for column 'Value' in table 'sp_AccountViewListing' is DBNull.", e)
                    End Try
                End Get
                Set
                    ' Inside this setter the name value resolves to the implicit Set parameter,
                    ' not to the Value property itself. The assignment therefore stores the
                    ' incoming Decimal without calling the property again.
                    Me(Me.tablesp_AccountViewListing.ValueColumn) = value
                End Set
            End Property
            
            ''' <summary>
            ''' CloseDate is a Date, a value type. A null column cannot come back as Nothing, so the
            ''' getter throws rather than returning the default date.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Property CloseDate() As Date
                Get
                    Try 
                        ' CType unboxes the stored DateTime unchanged; its Kind is whatever the
                        ' column held, and no conversion to local time happens here.
                        Return CType(Me(Me.tablesp_AccountViewListing.CloseDateColumn),Date)
                    Catch e As Global.System.InvalidCastException
                        ' A listing row with an open account may well carry a null here. Testing
                        ' IsCloseDateNull first avoids this exception on such rows.
                        Throw New Global.System.Data.StrongTypingException("The value for column 'CloseDate' in table 'sp_AccountViewListing' is DBNull.", e)
                    End Try
                End Get
                Set
                    ' Assigning Nothing here passes Date's default, 1 January of year 1, and
                    ' stores that date rather than DBNull. Use SetCloseDateNull to clear the
                    ' column.
                    Me(Me.tablesp_AccountViewListing.CloseDateColumn) = value
                End Set
            End Property
            
            ''' <summary>
            ''' FundName is read and written as plain text, with the same DBNull rule as the other
            ''' String columns.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Property FundName() As String
                Get
                    Try 
                        ' Example: a stored fund name returns as is, with no trimming or case
                        ' change; only a database null reaches the Catch.
                        Return CType(Me(Me.tablesp_AccountViewListing.FundNameColumn),String)
                    Catch e As Global.System.InvalidCastException
                        Throw New Global.System.Data.StrongTypingException("The value for column 'FundName' in table 'sp_AccountViewListing' is DBNull.", e)
                    End Try
                End Get
                Set
                    ' Any string the column accepts is stored. Clearing it to a database null
                    ' needs SetFundNameNull, because the two states are tested differently.
                    Me(Me.tablesp_AccountViewListing.FundNameColumn) = value
                End Set
            End Property
            
            ''' <summary>
            ''' Principal is text read through PrincipalColumn; IsPrincipalNull tells whether it is
            ''' present.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Property Principal() As String
                Get
                    Try 
                        ' The cast succeeds for any stored string, including an empty one, so only
                        ' DBNull leads to the exception.
                        Return CType(Me(Me.tablesp_AccountViewListing.PrincipalColumn),String)
                    Catch e As Global.System.InvalidCastException
                        Throw New Global.System.Data.StrongTypingException("The value for column 'Principal' in table 'sp_AccountViewListing' is DBNull.", e)
                    End Try
                End Get
                Set
                    Me(Me.tablesp_AccountViewListing.PrincipalColumn) = value
                End Set
            End Property
            
            ''' <summary>
            ''' PrincipalType is a separate column from Principal, so either can be null while the
            ''' other holds a value; each needs its own null test.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Property PrincipalType() As String
                Get
                    Try 
                        Return CType(Me(Me.tablesp_AccountViewListing.PrincipalTypeColumn),String)
                    Catch e As Global.System.InvalidCastException
                        Throw New Global.System.Data.StrongTypingException("The value for column 'PrincipalType' in table 'sp_AccountViewListing' is DBNull.", e)
                    End Try
                End Get
                Set
                    ' Writing here does not touch Principal; the two columns change independently.
                    Me(Me.tablesp_AccountViewListing.PrincipalTypeColumn) = value
                End Set
            End Property
            
            ''' <summary>
            ''' Firstname, Surname and Othername are separate columns. Each may be DBNull on its
            ''' own, so code joining them into a full name has to test each with its own Is...Null
            ''' function.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Property Firstname() As String
                Get
                    Try 
                        ' Example: Firstname "Ann" with a null Othername returns "Ann" here, while
                        ' reading Othername on the same row throws.
                        Return CType(Me(Me.tablesp_AccountViewListing.FirstnameColumn),String)
                    Catch e As Global.System.InvalidCastException
                        Throw New Global.System.Data.StrongTypingException("The value for column 'Firstname' in table 'sp_AccountViewListing' is DBNull.", e)
                    End Try
                End Get
                Set
                    Me(Me.tablesp_AccountViewListing.FirstnameColumn) = value
                End Set
            End Property
            
            ''' <summary>
            ''' Surname follows the same String rules: stored text returns as is, and DBNull becomes
            ''' a StrongTypingException.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Property Surname() As String
                Get
                    Try 
                        Return CType(Me(Me.tablesp_AccountViewListing.SurnameColumn),String)
                    Catch e As Global.System.InvalidCastException
                        Throw New Global.System.Data.StrongTypingException("The value for column 'Surname' in table 'sp_AccountViewListing' is DBNull.", e)
                    End Try
                End Get
                Set
                    Me(Me.tablesp_AccountViewListing.SurnameColumn) = value
                End Set
            End Property
            
            ''' <summary>
            ''' Othername is read like the other name parts. An empty string and a null are
            ''' different states, and only the null makes the getter throw.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Property Othername() As String
                Get
                    Try 
                        Return CType(Me(Me.tablesp_AccountViewListing.OthernameColumn),String)
                    Catch e As Global.System.InvalidCastException
                        Throw New Global.System.Data.StrongTypingException("The value for column 'Othername' in table 'sp_AccountViewListing' is DBNull.", e)
                    End Try
                End Get
                Set
                    Me(Me.tablesp_AccountViewListing.OthernameColumn) = value
                End Set
            End Property
            
            ''' <summary>
            ''' Tel is returned exactly as stored; no format check is applied, so any string the
            ''' column accepts round-trips unchanged.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Property Tel() As String
                Get
                    Try 
                        Return CType(Me(Me.tablesp_AccountViewListing.TelColumn),String)
                    Catch e As Global.System.InvalidCastException
                        Throw New Global.System.Data.StrongTypingException("The value for column 'Tel' in table 'sp_AccountViewListing' is DBNull.", e)
                    End Try
                End Get
                Set
                    Me(Me.tablesp_AccountViewListing.TelColumn) = value
                End Set
            End Property
            
            ''' <summary>
            ''' Email is plain text with no format check. A null column throws on read, and
            ''' IsEmailNull should be checked first.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Property Email() As String
                Get
                    Try 
                        Return CType(Me(Me.tablesp_AccountViewListing.EmailColumn),String)
                    Catch e As Global.System.InvalidCastException
                        Throw New Global.System.Data.StrongTypingException("The value for column 'Email' in table 'sp_AccountViewListing' is DBNull.", e)
                    End Try
                End Get
                Set
                    Me(Me.tablesp_AccountViewListing.EmailColumn) = value
                End Set
            End Property
            
            ''' <summary>
            ''' MailingAddress may hold multi-line text; the getter returns it unchanged, line
            ''' breaks included.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Property MailingAddress() As String
                Get
                    Try 
                        Return CType(Me(Me.tablesp_AccountViewListing.MailingAddressColumn),String)
                    Catch e As Global.System.InvalidCastException
                        ' The message is split over two literals joined with &, which produce the
                        ' same single sentence as the other columns' messages.
                        Throw New Global.System.Data.StrongTypingException("The value for column 'MailingAddress' in table 'sp_AccountViewListing' is DBNul"& _ 
                                "l.", e)
                    End Try
                End Get
                Set
                    ' Storing a new address replaces the old one in the current version; the
                    ' earlier text remains the Original version until AcceptChanges.
                    Me(Me.tablesp_AccountViewListing.MailingAddressColumn) = value
                End Set
            End Property
            
            ''' <summary>
            ''' OriCode is read and written as a String through OriCodeColumn; IsOriCodeNull guards
            ''' reads of rows where it is absent.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Property OriCode() As String
                Get
                    Try 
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
            ''' AccountCAT is read through AccountCATColumn and throws on DBNull like the other
            ''' String columns. A caller that needs a null check can use the row's IsNull with that
            ''' column.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Property AccountCAT() As String
                Get
                    Try 
                        Return CType(Me(Me.tablesp_AccountViewListing.AccountCATColumn),String)
                    Catch e As Global.System.InvalidCastException
                        Throw New Global.System.Data.StrongTypingException("The value for column 'AccountCAT' in table 'sp_AccountViewListing' is DBNull.", e)
                    End Try
                End Get
                Set
                    Me(Me.tablesp_AccountViewListing.AccountCATColumn) = value
                End Set
            End Property
            
            ''' <summary>
            ''' tagID is read as a String even if it looks like an identifier; no numeric conversion
            ''' takes place here.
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
                    ' The setter stores the string as given; the column's DataType decides whether
                    ' a conversion happens on assignment.
                    Me(Me.tablesp_AccountViewListing.tagIDColumn) = value
                End Set
            End Property
            
            ''' <summary>
            ''' Test this before reading qFundCode: True means the getter would throw, and False
            ''' means it returns a String.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Function IsqFundCodeNull() As Boolean
                Return Me.IsNull(Me.tablesp_AccountViewListing.qFundCodeColumn)
            End Function
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Sub SetqFundCodeNull()
                ' Clears qFundCode to DBNull; the row is marked Modified if it was Unchanged, so
                ' the change is visible to GetChanges.
                Me(Me.tablesp_AccountViewListing.qFundCodeColumn) = Global.System.Convert.DBNull
            End Sub
            
            ''' <summary>
            ''' Returns True only for a database null in AgentCode; an empty AgentCode returns
            ''' False.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Function IsAgentCodeNull() As Boolean
                Return Me.IsNull(Me.tablesp_AccountViewListing.AgentCodeColumn)
            End Function
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Sub SetAgentCodeNull()
                ' After this call, reading AgentCode throws until a new string is written.
                Me(Me.tablesp_AccountViewListing.AgentCodeColumn) = Global.System.Convert.DBNull
            End Sub
            
            ''' <summary>
            ''' Guards qStockCode reads in the same way as the other String columns of this row.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Function IsqStockCodeNull() As Boolean
                Return Me.IsNull(Me.tablesp_AccountViewListing.qStockCodeColumn)
            End Function
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Sub SetqStockCodeNull()
                Me(Me.tablesp_AccountViewListing.qStockCodeColumn) = Global.System.Convert.DBNull
            End Sub
            
            ''' <summary>
            ''' Because Units returns a Decimal, this test is the only way to tell a missing amount
            ''' from a stored zero.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Function IsUnitsNull() As Boolean
                Return Me.IsNull(Me.tablesp_AccountViewListing.UnitsColumn)
            End Function
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Sub SetUnitsNull()
                ' Clears Units to DBNull. Example: after this call IsUnitsNull returns True, and
                ' reading Units raises StrongTypingException.
                Me(Me.tablesp_AccountViewListing.UnitsColumn) = Global.System.Convert.DBNull
            End Sub
            
            ''' <summary>
            ''' A stored Cost of 0 returns False here; only a database null returns True.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Function IsCostNull() As Boolean
                Return Me.IsNull(Me.tablesp_AccountViewListing.CostColumn)
            End Function
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Sub SetCostNull()
                Me(Me.tablesp_AccountViewListing.CostColumn) = Global.System.Convert.DBNull
            End Sub
            
            ''' <summary>
            ''' Check before reading Value; a False result means the getter returns the stored
            ''' Decimal.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Function IsValueNull() As Boolean
                Return Me.IsNull(Me.tablesp_AccountViewListing.ValueColumn)
            End Function
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Sub SetValueNull()
                ' Clears Value to DBNull; the Decimal setter cannot do this because it only
                ' accepts numbers.
                Me(Me.tablesp_AccountViewListing.ValueColumn) = Global.System.Convert.DBNull
            End Sub
            
            ''' <summary>
            ''' Returns True for a CloseDate that holds a database null, the case in which the Date
            ''' getter throws.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Function IsCloseDateNull() As Boolean
                Return Me.IsNull(Me.tablesp_AccountViewListing.CloseDateColumn)
            End Function
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Sub SetCloseDateNull()
                ' Stores DBNull in CloseDate; assigning Nothing to the property would store 1
                ' January of year 1 instead.
                Me(Me.tablesp_AccountViewListing.CloseDateColumn) = Global.System.Convert.DBNull
            End Sub
            
            ''' <summary>
            ''' Lets callers show a placeholder when FundName is absent instead of catching the
            ''' exception from the getter.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Function IsFundNameNull() As Boolean
                Return Me.IsNull(Me.tablesp_AccountViewListing.FundNameColumn)
            End Function
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Sub SetFundNameNull()
                Me(Me.tablesp_AccountViewListing.FundNameColumn) = Global.System.Convert.DBNull
            End Sub
            
            ''' <summary>
            ''' Tests Principal independently of PrincipalType; either can be null on its own.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Function IsPrincipalNull() As Boolean
                Return Me.IsNull(Me.tablesp_AccountViewListing.PrincipalColumn)
            End Function
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Sub SetPrincipalNull()
                Me(Me.tablesp_AccountViewListing.PrincipalColumn) = Global.System.Convert.DBNull
            End Sub
            
            ''' <summary>
            ''' Returns True only when PrincipalType holds a database null; an empty string counts
            ''' as a value.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Function IsPrincipalTypeNull() As Boolean
                Return Me.IsNull(Me.tablesp_AccountViewListing.PrincipalTypeColumn)
            End Function
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Sub SetPrincipalTypeNull()
                Me(Me.tablesp_AccountViewListing.PrincipalTypeColumn) = Global.System.Convert.DBNull
            End Sub
            
            ''' <summary>
            ''' One of three name-part tests; a full-name builder calls it together with
            ''' IsSurnameNull and IsOthernameNull.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Function IsFirstnameNull() As Boolean
                Return Me.IsNull(Me.tablesp_AccountViewListing.FirstnameColumn)
            End Function
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Sub SetFirstnameNull()
                Me(Me.tablesp_AccountViewListing.FirstnameColumn) = Global.System.Convert.DBNull
            End Sub
            
            ''' <summary>
            ''' Checks Surname only; the other name parts need their own tests.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Function IsSurnameNull() As Boolean
                Return Me.IsNull(Me.tablesp_AccountViewListing.SurnameColumn)
            End Function
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Sub SetSurnameNull()
                Me(Me.tablesp_AccountViewListing.SurnameColumn) = Global.System.Convert.DBNull
            End Sub
            
            ''' <summary>
            ''' Othername is often the part that may be missing; this returns True when it holds
            ''' DBNull.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Function IsOthernameNull() As Boolean
                Return Me.IsNull(Me.tablesp_AccountViewListing.OthernameColumn)
            End Function
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Sub SetOthernameNull()
                Me(Me.tablesp_AccountViewListing.OthernameColumn) = Global.System.Convert.DBNull
            End Sub
            
            ''' <summary>
            ''' Returns True when Tel holds a database null, so a caller can skip it without
            ''' catching the getter's exception.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Function IsTelNull() As Boolean
                Return Me.IsNull(Me.tablesp_AccountViewListing.TelColumn)
            End Function
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Sub SetTelNull()
                Me(Me.tablesp_AccountViewListing.TelColumn) = Global.System.Convert.DBNull
            End Sub
            
            ''' <summary>
            ''' Returns True only for DBNull in Email; the column's text is not inspected.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Function IsEmailNull() As Boolean
                Return Me.IsNull(Me.tablesp_AccountViewListing.EmailColumn)
            End Function
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Sub SetEmailNull()
                Me(Me.tablesp_AccountViewListing.EmailColumn) = Global.System.Convert.DBNull
            End Sub
            
            ''' <summary>
            ''' Guards reads of MailingAddress, whose getter throws on a database null.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Function IsMailingAddressNull() As Boolean
                Return Me.IsNull(Me.tablesp_AccountViewListing.MailingAddressColumn)
            End Function
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Sub SetMailingAddressNull()
                Me(Me.tablesp_AccountViewListing.MailingAddressColumn) = Global.System.Convert.DBNull
            End Sub
            
            ''' <summary>
            ''' Returns True when OriCode holds DBNull in the row's default version.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Function IsOriCodeNull() As Boolean
                Return Me.IsNull(Me.tablesp_AccountViewListing.OriCodeColumn)
            End Function
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Sub SetOriCodeNull()
                ' Clears OriCode to DBNull; a later write to OriCode makes IsOriCodeNull return
                ' False again.
                Me(Me.tablesp_AccountViewListing.OriCodeColumn) = Global.System.Convert.DBNull
            End Sub
            
        End Class
        
    End Class
    
End Namespace
