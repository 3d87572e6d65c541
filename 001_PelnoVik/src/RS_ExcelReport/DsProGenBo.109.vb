Namespace RS_ExcelReport
Partial Public Class DsProGenBo
    Inherits Global.System.Data.DataSet
    
    Partial Public Class sp_BBG_ZALRORENTranCshRow
        Inherits Global.System.Data.DataRow
        
        ''' <summary>
        ''' DebuggerNonUserCode makes the debugger step over these accessors, so a conversion
        ''' failure appears to come from the caller's line. GeneratedCode marks the member as
        ''' produced by the typed data set tool.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property DELIVERY_TYPE() As String
            Get
                ' The cell is fetched by the DataColumn object taken from
                ' tablesp_BBG_ZALRORENTranCsh, not by a name string, so each read skips a name
                ' lookup. With no version given, the indexer returns the default version, which is
                ' the proposed value while the row is inside BeginEdit and the current value
                ' otherwise.
                Try 
                    ' Only InvalidCastException is caught, which is what CType raises for a DBNull
                    ' cell. Reading a deleted row makes the indexer throw
                    ' DeletedRowInaccessibleException instead, and that passes through unwrapped.
                    Return CType(Me(Me.tablesp_BBG_ZALRORENTranCsh.DELIVERY_TYPEColumn),String)
                Catch e As Global.System.InvalidCastException
                    ' The message always says DBNull, but any failed conversion of the cell also
                    ' lands here. The original exception is kept as the inner exception, so check
                    ' it before assuming the value was missing. Callers that can meet an absent
                    ' value should test IsDELIVERY_TYPENull before reading.
                    Throw New Global.System.Data.StrongTypingException("The value for column 'DELIVERY_TYPE' in table 'sp_BBG_ZALRORENTranCsh' is DBNull.", e)
                End Try
            End Get
            Set
                ' The setter writes through the DataRow indexer. The table's column-change events
                ' fire there, and any type conversion or constraint failure is thrown by the
                ' DataRow rather than by this property.
                Me(Me.tablesp_BBG_ZALRORENTranCsh.DELIVERY_TYPEColumn) = value
            End Set
        End Property
        
        ''' <summary>
        ''' USER_DEFINED_ID is a text column read and written in the same way as DELIVERY_TYPE. A
        ''' DBNull cell throws on read, so pair this property with IsUSER_DEFINED_IDNull.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property USER_DEFINED_ID() As String
            Get
                ' Only DBNull fails here. A stored empty string is a real value and comes back as
                ' "", and IsUSER_DEFINED_IDNull reports False for it.
                Try 
                    ' CType to String formats a non-text cell rather than failing, so a stored
                    ' number 42 reads as "42". A text ID and a numeric ID that format alike cannot
                    ' be told apart from the returned String.
                    Return CType(Me(Me.tablesp_BBG_ZALRORENTranCsh.USER_DEFINED_IDColumn),String)
                Catch e As Global.System.InvalidCastException
                    ' The caught cast error becomes the InnerException of the new exception, so a
                    ' handler that catches StrongTypingException can still reach the original
                    ' conversion message.
                    Throw New Global.System.Data.StrongTypingException("The value for column 'USER_DEFINED_ID' in table 'sp_BBG_ZALRORENTranCsh' is DBNull.", e)
                End Try
            End Get
            Set
                ' Writing through the indexer outside BeginEdit changes an Unchanged row to
                ' Modified at once, so GetChanges and a later table update include the row.
                Me(Me.tablesp_BBG_ZALRORENTranCsh.USER_DEFINED_IDColumn) = value
            End Set
        End Property
        
        ''' <summary>
        ''' SETTLE_TYPE is exposed as Integer, which has no spare value meaning "absent". A stored 0
        ''' and a DBNull cell differ only through IsSETTLE_TYPENull, and the getter itself never
        ''' returns a marker value.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property SETTLE_TYPE() As Integer
            Get
                ' Call IsSETTLE_TYPENull before this getter. If the read comes first, a DBNull
                ' cell makes it raise StrongTypingException.
                Try 
                    ' SETTLE_TYPE, CALC_TYPE and DAY_TYPE share this pattern. A cell holding text
                    ' is converted by CType as well, so "3" reads as 3. Non-numeric text fails and
                    ' is reported with the DBNull message below.
                    Return CType(Me(Me.tablesp_BBG_ZALRORENTranCsh.SETTLE_TYPEColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    ' Only InvalidCastException is wrapped here. An OverflowException from a
                    ' stored value too large for Integer passes out of the getter unchanged.
                    Throw New Global.System.Data.StrongTypingException("The value for column 'SETTLE_TYPE' in table 'sp_BBG_ZALRORENTranCsh' is DBNull.", e)
                End Try
            End Get
            Set
                ' The Integer is boxed and passed to the DataRow, which converts it to the
                ' column's own data type. If that conversion fails, the DataRow throws, not this
                ' property.
                Me(Me.tablesp_BBG_ZALRORENTranCsh.SETTLE_TYPEColumn) = value
            End Set
        End Property
        
        ''' <summary>
        ''' CALC_TYPE keeps the same Integer rules as SETTLE_TYPE, and IsCALC_TYPENull and
        ''' SetCALC_TYPENull make up its null pair.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property CALC_TYPE() As Integer
            Get
                ' CType follows Visual Basic conversion rules, so a Boolean in the cell converts
                ' without error: True reads as -1 and False as 0.
                Try 
                    Return CType(Me(Me.tablesp_BBG_ZALRORENTranCsh.CALC_TYPEColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    ' The message names both the column and the table. In a log, this is the
                    ' quickest way to tell which of the many similar getters failed.
                    Throw New Global.System.Data.StrongTypingException("The value for column 'CALC_TYPE' in table 'sp_BBG_ZALRORENTranCsh' is DBNull.", e)
                End Try
            End Get
            Set
                ' Writing 0 stores a real zero, and from then on IsCALC_TYPENull returns False.
                ' Only SetCALC_TYPENull puts DBNull back into the cell.
                Me(Me.tablesp_BBG_ZALRORENTranCsh.CALC_TYPEColumn) = value
            End Set
        End Property
        
        ''' <summary>
        ''' DAY_TYPE is the third Integer code column with the SETTLE_TYPE pattern. IsDAY_TYPENull
        ''' is the guard to call before reading it.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property DAY_TYPE() As Integer
            Get
                ' The conversion happens on every read, and nothing is cached. A value written
                ' through the setter or straight into the DataRow shows up on the next read.
                Try 
                    Return CType(Me(Me.tablesp_BBG_ZALRORENTranCsh.DAY_TYPEColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    ' A cell holding text such as "x" also ends up here, so this message can
                    ' report DBNull even though the cell held a value.
                    Throw New Global.System.Data.StrongTypingException("The value for column 'DAY_TYPE' in table 'sp_BBG_ZALRORENTranCsh' is DBNull.", e)
                End Try
            End Get
            Set
                ' The setter never checks the value's range. Any Integer, negative ones included,
                ' is passed to the DataRow as it is.
                Me(Me.tablesp_BBG_ZALRORENTranCsh.DAY_TYPEColumn) = value
            End Set
        End Property
        
        ''' <summary>
        ''' ANNOUNCE_DATE is a text property even though its name suggests a date. It has a null
        ''' pair, IsANNOUNCE_DATENull and SetANNOUNCE_DATENull.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property ANNOUNCE_DATE() As String
            Get
                ' A Date stored in the cell would be turned into text by Visual Basic date
                ' formatting for the current culture, so the exact string depends on the machine's
                ' regional settings.
                Try 
                    ' ANNOUNCE_DATE is exposed as String, not Date. No date parsing or validation
                    ' happens in this getter, so comparing or formatting it as a date is left to
                    ' the caller.
                    Return CType(Me(Me.tablesp_BBG_ZALRORENTranCsh.ANNOUNCE_DATEColumn),String)
                Catch e As Global.System.InvalidCastException
                    ' As with the other text columns, the inner exception tells a true DBNull
                    ' apart from some other failed conversion.
                    Throw New Global.System.Data.StrongTypingException("The value for column 'ANNOUNCE_DATE' in table 'sp_BBG_ZALRORENTranCsh' is DBNull.", e)
                End Try
            End Get
            Set
                ' Assigning "" stores an empty string, not DBNull, so IsANNOUNCE_DATENull returns
                ' False afterwards. Use SetANNOUNCE_DATENull to mark the value as missing.
                Me(Me.tablesp_BBG_ZALRORENTranCsh.ANNOUNCE_DATEColumn) = value
            End Set
        End Property
        
        ''' <summary>
        ''' PAR_AMOUNT is read as a whole number. Its null pair is IsPAR_AMOUNTNull and
        ''' SetPAR_AMOUNTNull.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property PAR_AMOUNT() As Integer
            Get
                ' For example, a stored 1000000.4 reads as 1000000, and the fraction is lost
                ' without any warning.
                Try 
                    ' CType to Integer is a narrowing conversion. A stored value above 2147483647
                    ' raises OverflowException, which this Catch does not handle. A stored
                    ' fraction is rounded half to even, so 2.5 reads as 2 and 3.5 as 4.
                    Return CType(Me(Me.tablesp_BBG_ZALRORENTranCsh.PAR_AMOUNTColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    ' An absent PAR_AMOUNT raises StrongTypingException, but an oversized one
                    ' raises OverflowException. A handler that covers both cases needs both
                    ' exception types.
                    Throw New Global.System.Data.StrongTypingException("The value for column 'PAR_AMOUNT' in table 'sp_BBG_ZALRORENTranCsh' is DBNull.", e)
                End Try
            End Get
            Set
                ' The parameter is Integer, so only whole amounts can be written here. The caller
                ' must round a fractional amount before assigning it.
                Me(Me.tablesp_BBG_ZALRORENTranCsh.PAR_AMOUNTColumn) = value
            End Set
        End Property
        
        ''' <summary>
        ''' ISSUE_DATE is typed as Date, so any time of day stored in the cell is kept. Comparing it
        ''' with a plain calendar date has to allow for a nonzero time part.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property ISSUE_DATE() As Date
            Get
                ' Unlike the text and integer properties, this getter has no Try block. A DBNull
                ' cell therefore surfaces as a plain InvalidCastException, not a
                ' StrongTypingException, and this class has no IsISSUE_DATENull test to guard the
                ' read. Code that only catches StrongTypingException around row reads will not see
                ' this failure.
                Return CType(Me(Me.tablesp_BBG_ZALRORENTranCsh.ISSUE_DATEColumn),Date)
            End Get
            Set
                ' Date is a value type, so assigning Nothing here stores Date.MinValue, not
                ' DBNull. The cell then counts as present.
                Me(Me.tablesp_BBG_ZALRORENTranCsh.ISSUE_DATEColumn) = value
            End Set
        End Property
        
        ''' <summary>
        ''' MIN_PIECE is a text property with the wrapped DBNull pattern. IsMIN_PIECENull and
        ''' SetMIN_PIECENull make up its null pair.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property MIN_PIECE() As String
            Get
                ' Any text comes back exactly as stored. No trimming or number parsing happens, so
                ' " 100" keeps its leading space.
                Try 
                    Return CType(Me(Me.tablesp_BBG_ZALRORENTranCsh.MIN_PIECEColumn),String)
                Catch e As Global.System.InvalidCastException
                    ' The wrapped message names MIN_PIECE, and the original cast error is kept as
                    ' the inner exception.
                    Throw New Global.System.Data.StrongTypingException("The value for column 'MIN_PIECE' in table 'sp_BBG_ZALRORENTranCsh' is DBNull.", e)
                End Try
            End Get
            Set
                ' A String value is handed to the DataRow unchanged, and the column's type and
                ' constraints decide whether the DataRow accepts it.
                Me(Me.tablesp_BBG_ZALRORENTranCsh.MIN_PIECEColumn) = value
            End Set
        End Property
        
        ''' <summary>
        ''' FIRST_SETTLE_DATE is a Date property like ISSUE_DATE, so the same rules apply to its
        ''' time part and to a DBNull cell.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property FIRST_SETTLE_DATE() As Date
            Get
                ' This works like ISSUE_DATE: nothing is wrapped. A missing FIRST_SETTLE_DATE
                ' raises a plain InvalidCastException, and this row class has no matching null
                ' test for it.
                Return CType(Me(Me.tablesp_BBG_ZALRORENTranCsh.FIRST_SETTLE_DATEColumn),Date)
            End Get
            Set
                ' As with ISSUE_DATE, assigning Nothing stores Date.MinValue rather than clearing
                ' the cell.
                Me(Me.tablesp_BBG_ZALRORENTranCsh.FIRST_SETTLE_DATEColumn) = value
            End Set
        End Property
        
        ''' <summary>
        ''' MIN_INCREMENT is another text property, with IsMIN_INCREMENTNull and
        ''' SetMIN_INCREMENTNull as its null pair.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property MIN_INCREMENT() As String
            Get
                ' Guard the read with IsMIN_INCREMENTNull when the value may be missing, so that a
                ' missing value does not turn into an exception.
                Try 
                    Return CType(Me(Me.tablesp_BBG_ZALRORENTranCsh.MIN_INCREMENTColumn),String)
                Catch e As Global.System.InvalidCastException
                    ' The message names MIN_INCREMENT, and the inner exception holds the actual
                    ' cast error.
                    Throw New Global.System.Data.StrongTypingException("The value for column 'MIN_INCREMENT' in table 'sp_BBG_ZALRORENTranCsh' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablesp_BBG_ZALRORENTranCsh.MIN_INCREMENTColumn) = value
            End Set
        End Property
        
        ''' <summary>
        ''' ISSUE_AMOUNT uses the wrapped text pattern: an empty string is returned as it is, and
        ''' only DBNull or a failed conversion throws.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property ISSUE_AMOUNT() As String
            Get
                ' The text comes back exactly as stored, so "1000" and "1,000" stay two different
                ' strings until the caller parses them.
                Try 
                    ' ISSUE_AMOUNT, like ISSUE_PRICE, MIN_PIECE and MIN_INCREMENT, is typed as
                    ' String. Any arithmetic on it needs parsing by the caller, and a value such
                    ' as "1,000" only parses under a culture that uses that group separator.
                    Return CType(Me(Me.tablesp_BBG_ZALRORENTranCsh.ISSUE_AMOUNTColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'ISSUE_AMOUNT' in table 'sp_BBG_ZALRORENTranCsh' is DBNull.", e)
                End Try
            End Get
            Set
                ' The setter stores whatever text it is given. No number format is checked, so the
                ' stored text can later fail a caller's parse.
                Me(Me.tablesp_BBG_ZALRORENTranCsh.ISSUE_AMOUNTColumn) = value
            End Set
        End Property
        
        ''' <summary>
        ''' ISSUE_PRICE is held as text, so "99.5" and "99.50" compare as unequal strings even
        ''' though they are the same price.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property ISSUE_PRICE() As String
            Get
                ' Compare prices numerically only after parsing. An ordinal string comparison puts
                ' "100" before "99".
                Try 
                    Return CType(Me(Me.tablesp_BBG_ZALRORENTranCsh.ISSUE_PRICEColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'ISSUE_PRICE' in table 'sp_BBG_ZALRORENTranCsh' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablesp_BBG_ZALRORENTranCsh.ISSUE_PRICEColumn) = value
            End Set
        End Property
        
        ''' <summary>
        ''' Security is a text property with the same wrapped DBNull pattern as DELIVERY_TYPE.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property Security() As String
            Get
                ' To test for absence without catching an exception, DataRow.IsNull can be called
                ' with the column name "Security" before this read.
                Try 
                    Return CType(Me(Me.tablesp_BBG_ZALRORENTranCsh.SecurityColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Security' in table 'sp_BBG_ZALRORENTranCsh' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablesp_BBG_ZALRORENTranCsh.SecurityColumn) = value
            End Set
        End Property
        
        ''' <summary>
        ''' Side is a text property. Its stored value is returned as it is, with no case change, so
        ''' "B" and "b" are different values.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property Side() As String
            Get
                ' A DBNull Side throws StrongTypingException here, so check the cell before
                ' reading it when the value may be missing.
                Try 
                    Return CType(Me(Me.tablesp_BBG_ZALRORENTranCsh.SideColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Side' in table 'sp_BBG_ZALRORENTranCsh' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablesp_BBG_ZALRORENTranCsh.SideColumn) = value
            End Set
        End Property
        
        ''' <summary>
        ''' Quantity is the only Decimal property in this class. CType keeps its fractional digits,
        ''' so a stored 12.75 reads back as 12.75, unlike the Integer properties, which round.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property Quantity() As Decimal
            Get
                ' Quantity is read without a Try block, so a DBNull cell escapes as a plain
                ' InvalidCastException rather than the StrongTypingException the other properties
                ' raise.
                Return CType(Me(Me.tablesp_BBG_ZALRORENTranCsh.QuantityColumn),Decimal)
            End Get
            Set
                ' The Decimal is handed to the DataRow as it is and converted there to the
                ' column's data type.
                Me(Me.tablesp_BBG_ZALRORENTranCsh.QuantityColumn) = value
            End Set
        End Property
        
        ''' <summary>
        ''' Account is a text property with the wrapped DBNull pattern. An empty string is a valid
        ''' value here.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property Account() As String
            Get
                ' As with the other text columns, this read returns "" for an empty cell and
                ' throws only for DBNull or a failed conversion.
                Try 
                    Return CType(Me(Me.tablesp_BBG_ZALRORENTranCsh.AccountColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Account' in table 'sp_BBG_ZALRORENTranCsh' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablesp_BBG_ZALRORENTranCsh.AccountColumn) = value
            End Set
        End Property
        
        ''' <summary>
        ''' Broker is a text property. Its read and write behave like Account.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property Broker() As String
            Get
                ' A DBNull Broker throws StrongTypingException here, so check the cell first when
                ' the value may be missing.
                Try 
                    Return CType(Me(Me.tablesp_BBG_ZALRORENTranCsh.BrokerColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Broker' in table 'sp_BBG_ZALRORENTranCsh' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablesp_BBG_ZALRORENTranCsh.BrokerColumn) = value
            End Set
        End Property
        
        ''' <summary>
        ''' Price is exposed as Integer even though the value is a price, so any fractional part of
        ''' the stored value does not survive a read.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property Price() As Integer
            Get
                Try 
                    ' Price is read as an Integer, so the PAR_AMOUNT conversion rules apply. A
                    ' fractional stored price is rounded half to even, so 99.5 becomes 100 and
                    ' 100.5 also becomes 100. An out-of-range value escapes as OverflowException.
                    Return CType(Me(Me.tablesp_BBG_ZALRORENTranCsh.PriceColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    ' Only a cast failure is reported here. Overflow from a very large stored
                    ' price passes out unwrapped.
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Price' in table 'sp_BBG_ZALRORENTranCsh' is DBNull.", e)
                End Try
            End Get
            Set
                ' Only whole prices can be written through this property. A price such as 99.5 has
                ' to be rounded by the caller before it is assigned.
                Me(Me.tablesp_BBG_ZALRORENTranCsh.PriceColumn) = value
            End Set
        End Property
        
        ''' <summary>
        ''' Trade_Flat is a text property with the wrapped DBNull pattern.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property Trade_Flat() As String
            Get
                ' The value is returned as raw text. Any meaning of its contents, such as a flag,
                ' is left to the caller to interpret.
                Try 
                    Return CType(Me(Me.tablesp_BBG_ZALRORENTranCsh.Trade_FlatColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Trade_Flat' in table 'sp_BBG_ZALRORENTranCsh' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablesp_BBG_ZALRORENTranCsh.Trade_FlatColumn) = value
            End Set
        End Property
        
        ''' <summary>
        ''' Each Is...Null function below only reads the cell and changes nothing, so it can be
        ''' called any number of times before the matching read.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function IsOPERATION_TYPENull() As Boolean
            ' Test this before reading the column's value. It reports True for DBNull, while an
            ' empty string stored in the column counts as present and returns False.
            Return Me.IsNull(Me.tablesp_BBG_ZALRORENTranCsh.OPERATION_TYPEColumn)
        End Function
        
        ''' <summary>
        ''' Clearing the cell goes through the same indexer as a property write, so an Unchanged row
        ''' becomes Modified and shows up in GetChanges.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub SetOPERATION_TYPENull()
            ' Convert.DBNull is DBNull.Value. After this call, a typed getter for this column
            ' throws instead of returning Nothing or 0. A caller that has to handle an absent
            ' value must go through the matching Is...Null test.
            Me(Me.tablesp_BBG_ZALRORENTranCsh.OPERATION_TYPEColumn) = Global.System.Convert.DBNull
        End Sub
        
        ''' <summary>
        ''' IsPP_NUMBERNull returns True only while the PP_NUMBER cell holds DBNull. Any stored
        ''' value, an empty string included, gives False.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function IsPP_NUMBERNull() As Boolean
            Return Me.IsNull(Me.tablesp_BBG_ZALRORENTranCsh.PP_NUMBERColumn)
        End Function
        
        ''' <summary>
        ''' If the PP_NUMBER column does not allow DBNull, the DataRow raises NoNullAllowedException
        ''' instead of clearing the cell.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub SetPP_NUMBERNull()
            Me(Me.tablesp_BBG_ZALRORENTranCsh.PP_NUMBERColumn) = Global.System.Convert.DBNull
        End Sub
        
        ''' <summary>
        ''' IsTICKERNull reads the row's default version, so inside BeginEdit it reports on the
        ''' proposed value.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function IsTICKERNull() As Boolean
            Return Me.IsNull(Me.tablesp_BBG_ZALRORENTranCsh.TICKERColumn)
        End Function
        
        ''' <summary>
        ''' After SetTICKERNull, IsTICKERNull returns True until a new value is written to the
        ''' column.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub SetTICKERNull()
            Me(Me.tablesp_BBG_ZALRORENTranCsh.TICKERColumn) = Global.System.Convert.DBNull
        End Sub
        
        ''' <summary>
        ''' Like the other tests, this reads the default version of the row, and on a deleted row
        ''' that read throws rather than returning a Boolean.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function IsPROGRAM_TYPENull() As Boolean
            Return Me.IsNull(Me.tablesp_BBG_ZALRORENTranCsh.PROGRAM_TYPEColumn)
        End Function
        
        ''' <summary>
        ''' SetPROGRAM_TYPENull writes DBNull.Value and changes the row state just as a normal value
        ''' write would.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub SetPROGRAM_TYPENull()
            Me(Me.tablesp_BBG_ZALRORENTranCsh.PROGRAM_TYPEColumn) = Global.System.Convert.DBNull
        End Sub
        
        ''' <summary>
        ''' IsCOUPONNull tells an empty coupon apart from a missing one. A stored 0 or "" counts as
        ''' present.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function IsCOUPONNull() As Boolean
            Return Me.IsNull(Me.tablesp_BBG_ZALRORENTranCsh.COUPONColumn)
        End Function
        
        ''' <summary>
        ''' A cleared coupon stays DBNull until something is written to the column again.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub SetCOUPONNull()
            Me(Me.tablesp_BBG_ZALRORENTranCsh.COUPONColumn) = Global.System.Convert.DBNull
        End Sub
        
        ''' <summary>
        ''' IsCURRENCYNull gives True only for DBNull. A blank currency code stored as "" gives
        ''' False.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function IsCURRENCYNull() As Boolean
            Return Me.IsNull(Me.tablesp_BBG_ZALRORENTranCsh.CURRENCYColumn)
        End Function
        
        ''' <summary>
        ''' Clearing CURRENCY in a row that disallows DBNull raises NoNullAllowedException from the
        ''' DataRow.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub SetCURRENCYNull()
            Me(Me.tablesp_BBG_ZALRORENTranCsh.CURRENCYColumn) = Global.System.Convert.DBNull
        End Sub
        
        ''' <summary>
        ''' IsSERIESNull checks only the SERIES cell. Other columns of the row have no effect on its
        ''' result.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function IsSERIESNull() As Boolean
            Return Me.IsNull(Me.tablesp_BBG_ZALRORENTranCsh.SERIESColumn)
        End Function
        
        ''' <summary>
        ''' SetSERIESNull marks the row Modified, so the cleared value is part of the row's pending
        ''' changes.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub SetSERIESNull()
            Me(Me.tablesp_BBG_ZALRORENTranCsh.SERIESColumn) = Global.System.Convert.DBNull
        End Sub
        
        ''' <summary>
        ''' IsPERM_RULENull is the only shown way here to detect that PERM_RULE is absent without
        ''' reading the cell's value.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function IsPERM_RULENull() As Boolean
            Return Me.IsNull(Me.tablesp_BBG_ZALRORENTranCsh.PERM_RULEColumn)
        End Function
        
        ''' <summary>
        ''' After SetPERM_RULENull, IsPERM_RULENull returns True until the next write to the column.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub SetPERM_RULENull()
            Me(Me.tablesp_BBG_ZALRORENTranCsh.PERM_RULEColumn) = Global.System.Convert.DBNull
        End Sub
        
        ''' <summary>
        ''' IsCOUPON_FREQUENCYNull returns True for DBNull. A stored 0 counts as a present value.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function IsCOUPON_FREQUENCYNull() As Boolean
            Return Me.IsNull(Me.tablesp_BBG_ZALRORENTranCsh.COUPON_FREQUENCYColumn)
        End Function
        
        ''' <summary>
        ''' Clearing the frequency affects only this column and leaves the other coupon fields
        ''' unchanged.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub SetCOUPON_FREQUENCYNull()
            Me(Me.tablesp_BBG_ZALRORENTranCsh.COUPON_FREQUENCYColumn) = Global.System.Convert.DBNull
        End Sub
        
        ''' <summary>
        ''' IsFIRST_COUPON_DATENull reports only on the FIRST_COUPON_DATE column, not on ISSUE_DATE
        ''' or FIRST_SETTLE_DATE.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function IsFIRST_COUPON_DATENull() As Boolean
            Return Me.IsNull(Me.tablesp_BBG_ZALRORENTranCsh.FIRST_COUPON_DATEColumn)
        End Function
        
        ''' <summary>
        ''' This stores DBNull rather than a default date, so the missing value can still be
        ''' detected later.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub SetFIRST_COUPON_DATENull()
            Me(Me.tablesp_BBG_ZALRORENTranCsh.FIRST_COUPON_DATEColumn) = Global.System.Convert.DBNull
        End Sub
        
        ''' <summary>
        ''' IsDELIVERY_TYPENull is the guard that the DELIVERY_TYPE getter relies on: when it
        ''' returns True, the getter would throw.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function IsDELIVERY_TYPENull() As Boolean
            Return Me.IsNull(Me.tablesp_BBG_ZALRORENTranCsh.DELIVERY_TYPEColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub SetDELIVERY_TYPENull()
            ' For DELIVERY_TYPE this pair and the property work together. After
            ' SetDELIVERY_TYPENull, the DELIVERY_TYPE getter raises StrongTypingException, and
            ' IsDELIVERY_TYPENull is the check that avoids it.
            Me(Me.tablesp_BBG_ZALRORENTranCsh.DELIVERY_TYPEColumn) = Global.System.Convert.DBNull
        End Sub
        
        ''' <summary>
        ''' IsUSER_DEFINED_IDNull returns False for an empty ID string, so a caller that also treats
        ''' "" as missing has to test for it separately.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function IsUSER_DEFINED_IDNull() As Boolean
            Return Me.IsNull(Me.tablesp_BBG_ZALRORENTranCsh.USER_DEFINED_IDColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub SetUSER_DEFINED_IDNull()
            ' USER_DEFINED_ID follows the same rule. Once it is cleared here, reading
            ' USER_DEFINED_ID throws until a new value is assigned through the property setter.
            Me(Me.tablesp_BBG_ZALRORENTranCsh.USER_DEFINED_IDColumn) = Global.System.Convert.DBNull
        End Sub
        
        ''' <summary>
        ''' For SETTLE_TYPE, this test is the only way to tell a missing code from a stored 0,
        ''' because the getter can only return an Integer.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function IsSETTLE_TYPENull() As Boolean
            Return Me.IsNull(Me.tablesp_BBG_ZALRORENTranCsh.SETTLE_TYPEColumn)
        End Function
        
        ''' <summary>
        ''' After SetSETTLE_TYPENull, the SETTLE_TYPE getter throws StrongTypingException until a
        ''' value is written again.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub SetSETTLE_TYPENull()
            Me(Me.tablesp_BBG_ZALRORENTranCsh.SETTLE_TYPEColumn) = Global.System.Convert.DBNull
        End Sub
        
        ''' <summary>
        ''' IsCALC_TYPENull has to be checked before the CALC_TYPE getter whenever the value may be
        ''' absent.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function IsCALC_TYPENull() As Boolean
            Return Me.IsNull(Me.tablesp_BBG_ZALRORENTranCsh.CALC_TYPEColumn)
        End Function
        
        ''' <summary>
        ''' SetCALC_TYPENull stores DBNull.Value, which is different from writing 0 through the
        ''' CALC_TYPE property.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub SetCALC_TYPENull()
            Me(Me.tablesp_BBG_ZALRORENTranCsh.CALC_TYPEColumn) = Global.System.Convert.DBNull
        End Sub
        
        ''' <summary>
        ''' IsDAY_TYPENull returns True only for DBNull. A stored 0 is a present day code.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function IsDAY_TYPENull() As Boolean
            Return Me.IsNull(Me.tablesp_BBG_ZALRORENTranCsh.DAY_TYPEColumn)
        End Function
        
        ''' <summary>
        ''' After SetDAY_TYPENull, the DAY_TYPE getter throws StrongTypingException until a new
        ''' value is written.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub SetDAY_TYPENull()
            Me(Me.tablesp_BBG_ZALRORENTranCsh.DAY_TYPEColumn) = Global.System.Convert.DBNull
        End Sub
        
        ''' <summary>
        ''' IsANNOUNCE_DATENull treats an empty string as present, so a blank date string returns
        ''' False.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function IsANNOUNCE_DATENull() As Boolean
            Return Me.IsNull(Me.tablesp_BBG_ZALRORENTranCsh.ANNOUNCE_DATEColumn)
        End Function
        
        ''' <summary>
        ''' SetANNOUNCE_DATENull is the way to mark the announce date as missing. Assigning ""
        ''' through the property does not do that.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub SetANNOUNCE_DATENull()
            Me(Me.tablesp_BBG_ZALRORENTranCsh.ANNOUNCE_DATEColumn) = Global.System.Convert.DBNull
        End Sub
        
        ''' <summary>
        ''' IsPAR_AMOUNTNull should be checked before reading PAR_AMOUNT, because the getter throws
        ''' for DBNull instead of returning 0.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function IsPAR_AMOUNTNull() As Boolean
            Return Me.IsNull(Me.tablesp_BBG_ZALRORENTranCsh.PAR_AMOUNTColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub SetPAR_AMOUNTNull()
            ' PAR_AMOUNT's getter returns Integer, which has no way to express an absent value.
            ' DBNull, set here and tested with IsPAR_AMOUNTNull, is the only way to tell a missing
            ' amount from a real 0.
            Me(Me.tablesp_BBG_ZALRORENTranCsh.PAR_AMOUNTColumn) = Global.System.Convert.DBNull
        End Sub
        
        ''' <summary>
        ''' IsMIN_PIECENull returns True only for DBNull. An empty string stored in MIN_PIECE counts
        ''' as present.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function IsMIN_PIECENull() As Boolean
            Return Me.IsNull(Me.tablesp_BBG_ZALRORENTranCsh.MIN_PIECEColumn)
        End Function
        
        ''' <summary>
        ''' SetMIN_PIECENull writes DBNull.Value, after which the MIN_PIECE getter throws until a
        ''' new value is assigned.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub SetMIN_PIECENull()
            Me(Me.tablesp_BBG_ZALRORENTranCsh.MIN_PIECEColumn) = Global.System.Convert.DBNull
        End Sub
        
        ''' <summary>
        ''' IsMIN_INCREMENTNull is the guard to call before reading MIN_INCREMENT when the value may
        ''' be missing.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function IsMIN_INCREMENTNull() As Boolean
            Return Me.IsNull(Me.tablesp_BBG_ZALRORENTranCsh.MIN_INCREMENTColumn)
        End Function
        
        ''' <summary>
        ''' Clearing MIN_INCREMENT marks the row Modified, and if the column disallows DBNull, the
        ''' DataRow raises NoNullAllowedException instead.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub SetMIN_INCREMENTNull()
            Me(Me.tablesp_BBG_ZALRORENTranCsh.MIN_INCREMENTColumn) = Global.System.Convert.DBNull
        End Sub
    End Class
    
End Class
End Namespace
