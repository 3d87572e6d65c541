Option Strict Off
Option Explicit On

Imports System
Imports System.Data
Imports System.Diagnostics
Imports System.Xml.Serialization

Namespace RS_OmgeoAdapter
    
    Partial Public Class DsProGenFo
        Inherits Global.System.Data.DataSet
        
        Partial Public Class FoDORDAVIOInstructionTrnHstRow
            Inherits Global.System.Data.DataRow
            
            ''' <summary>
            ''' With Just My Code enabled, the debugger steps over these accessors and reports their
            ''' exceptions at the calling line. The same attribute pair sits on every member below.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Property qTrnCode() As String
                Get
                    ' No getter in this class wraps its cast. Reading a DBNull column throws a
                    ' bare InvalidCastException instead of a StrongTypingException naming the
                    ' column. Code that reads both this row and FoDORDAVIOInstructionTrnRow must
                    ' be ready for both exception types.
                    Return CType(Me(Me.tableFoDORDAVIOInstructionTrnHst.qTrnCodeColumn),String)
                End Get
                Set
                    ' Assignment goes through the DataRow indexer, so the column's own rules
                    ' apply. A value the column cannot convert, a string longer than MaxLength or
                    ' a ReadOnly column makes the set throw. Column-changing events fire before
                    ' the value is stored.
                    Me(Me.tableFoDORDAVIOInstructionTrnHst.qTrnCodeColumn) = value
                End Set
            End Property
            
            ''' <summary>
            ''' Like every accessor here, qFundCode reaches its column through the column object
            ''' held on the typed table, not through the column's name. Renaming the column
            ''' therefore leaves this accessor working, while code that indexes the row by the old
            ''' name string would fail.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Property qFundCode() As String
                Get
                    ' The indexer with no version argument returns the row's Default version. That
                    ' is the proposed value while BeginEdit is in effect and the current value
                    ' otherwise. Reading the last accepted value needs the overload that takes
                    ' DataRowVersion.Original.
                    Return CType(Me(Me.tableFoDORDAVIOInstructionTrnHst.qFundCodeColumn),String)
                End Get
                Set
                    ' On a row already in the table and in the Unchanged state, this assignment
                    ' moves RowState to Modified, or does so at EndEdit if BeginEdit is in effect.
                    ' On an Added row the state stays Added. AcceptChanges or RejectChanges
                    ' settles it again.
                    Me(Me.tableFoDORDAVIOInstructionTrnHst.qFundCodeColumn) = value
                End Set
            End Property
            
            ''' <summary>
            ''' qStockCode is returned exactly as stored, with no trimming or case change, so " AB"
            ''' and "AB" are different codes to any comparison made on the result.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Property qStockCode() As String
                Get
                    ' In code compiled with Option Strict Off, as this file is, a caller may
                    ' assign this String to a numeric variable. The conversion then happens at the
                    ' caller and throws InvalidCastException there if the text is not a number.
                    Return CType(Me(Me.tableFoDORDAVIOInstructionTrnHst.qStockCodeColumn),String)
                End Get
                Set
                    ' With Option Strict Off in effect, assigning a number here compiles. Visual
                    ' Basic converts it to text before the indexer sees it, so 123 is stored as
                    ' "123".
                    Me(Me.tableFoDORDAVIOInstructionTrnHst.qStockCodeColumn) = value
                End Set
            End Property
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Property qProductType() As String
                Get
                    Return CType(Me(Me.tableFoDORDAVIOInstructionTrnHst.qProductTypeColumn),String)
                End Get
                Set
                    Me(Me.tableFoDORDAVIOInstructionTrnHst.qProductTypeColumn) = value
                End Set
            End Property
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Property qCPCode() As String
                Get
                    Return CType(Me(Me.tableFoDORDAVIOInstructionTrnHst.qCPCodeColumn),String)
                End Get
                Set
                    ' A ColumnChanging handler can replace e.ProposedValue, so the value finally
                    ' stored in qCPCode can differ from the one passed to this setter.
                    Me(Me.tableFoDORDAVIOInstructionTrnHst.qCPCodeColumn) = value
                End Set
            End Property
            
            ''' <summary>
            ''' Decimal keeps its scale, so a unit assigned as 1.50 is read back as 1.50 and prints
            ''' as "1.50", while 1.5 prints as "1.5". The two still compare equal with =.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Property Unit() As Decimal
                Get
                    ' Decimal keeps the digits exactly as stored. A boxed value of another numeric
                    ' type is converted by Visual Basic's CType rules, which can round the
                    ' fractional part.
                    Return CType(Me(Me.tableFoDORDAVIOInstructionTrnHst.UnitColumn),Decimal)
                End Get
                Set
                    ' Under Option Strict Off a Double can be assigned here without CDec. The
                    ' conversion keeps at most 15 significant digits and throws OverflowException
                    ' for magnitudes beyond the Decimal range of about 7.9E+28.
                    Me(Me.tableFoDORDAVIOInstructionTrnHst.UnitColumn) = value
                End Set
            End Property
            
            ''' <summary>
            ''' PriceType is stored as free text. Nothing in this row reads it to decide whether
            ''' PriceMax, PriceMin or both apply.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Property PriceType() As String
                Get
                    Return CType(Me(Me.tableFoDORDAVIOInstructionTrnHst.PriceTypeColumn),String)
                End Get
                Set
                    Me(Me.tableFoDORDAVIOInstructionTrnHst.PriceTypeColumn) = value
                End Set
            End Property
            
            ''' <summary>
            ''' Prices are Double, unlike Unit, which is Decimal. As Double, 0.1 + 0.2 gives
            ''' 0.30000000000000004; as Decimal it gives exactly 0.3. An equality test on prices can
            ''' fail where the same test on units would not. Nothing in the row requires PriceMin to
            ''' be at or below PriceMax; each setter accepts any Double.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Property PriceMax() As Double
                Get
                    ' A stored NaN comes back as NaN, and NaN = NaN is False in Visual Basic. Such
                    ' a price therefore fails every equality and range test, including a
                    ' comparison with itself.
                    Return CType(Me(Me.tableFoDORDAVIOInstructionTrnHst.PriceMaxColumn),Double)
                End Get
                Set
                    ' The setter also accepts Double.PositiveInfinity. With PriceMax set to it, a
                    ' test such as p <= PriceMax is True for every finite price p.
                    Me(Me.tableFoDORDAVIOInstructionTrnHst.PriceMaxColumn) = value
                End Set
            End Property
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Property PriceMin() As Double
                Get
                    ' A band test needs both bounds, as in PriceMin <= p And p <= PriceMax.
                    ' Because the setters allow PriceMin 10 with PriceMax 5, no p satisfies that
                    ' test for such a row.
                    Return CType(Me(Me.tableFoDORDAVIOInstructionTrnHst.PriceMinColumn),Double)
                End Get
                Set
                    Me(Me.tableFoDORDAVIOInstructionTrnHst.PriceMinColumn) = value
                End Set
            End Property
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Property Remark() As String
                Get
                    Return CType(Me(Me.tableFoDORDAVIOInstructionTrnHst.RemarkColumn),String)
                End Get
                Set
                    ' Assigning "" stores an empty string, which is distinct from DBNull. IsNull
                    ' on RemarkColumn reports False afterwards, and the getter returns "".
                    Me(Me.tableFoDORDAVIOInstructionTrnHst.RemarkColumn) = value
                End Set
            End Property
            
            ''' <summary>
            ''' Date comparisons use ticks only and ignore Kind. Comparing ExpiryDate with Date.Now
            ''' and with Date.UtcNow can therefore give different answers for the same row on a
            ''' machine whose clock is not set to UTC.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Property ExpiryDate() As Date
                Get
                    ' A DBNull expiry throws InvalidCastException here instead of returning a
                    ' default date.
                    Return CType(Me(Me.tableFoDORDAVIOInstructionTrnHst.ExpiryDateColumn),Date)
                End Get
                Set
                    ' With Option Strict Off a String can be assigned here. Visual Basic parses it
                    ' with the current culture, so the same day-and-month text can give a
                    ' different Date on a machine with other regional settings.
                    Me(Me.tableFoDORDAVIOInstructionTrnHst.ExpiryDateColumn) = value
                End Set
            End Property
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Property Email_Status() As String
                Get
                    Return CType(Me(Me.tableFoDORDAVIOInstructionTrnHst.Email_StatusColumn),String)
                End Get
                Set
                    ' Email_Status and Status are written separately, and each write raises its
                    ' own column events. A handler can see the row with only the first of the two
                    ' updated.
                    Me(Me.tableFoDORDAVIOInstructionTrnHst.Email_StatusColumn) = value
                End Set
            End Property
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Property Status() As String
                Get
                    ' The result is returned as stored. String.Equals compares ordinally and
                    ' case-sensitively by default, so "A" and "a" are different statuses to it.
                    Return CType(Me(Me.tableFoDORDAVIOInstructionTrnHst.StatusColumn),String)
                End Get
                Set
                    Me(Me.tableFoDORDAVIOInstructionTrnHst.StatusColumn) = value
                End Set
            End Property
            
            ''' <summary>
            ''' The column's DateTimeMode decides the Kind of the returned Date and whether the
            ''' value is shifted when the DataSet is written to or read from XML in another time
            ''' zone.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Property Created_TimeStamp() As Date
                Get
                    Return CType(Me(Me.tableFoDORDAVIOInstructionTrnHst.Created_TimeStampColumn),Date)
                End Get
                Set
                    ' Writing the creation timestamp does not touch Created_User. The two columns
                    ' are set separately, and nothing in the row keeps them in step.
                    Me(Me.tableFoDORDAVIOInstructionTrnHst.Created_TimeStampColumn) = value
                End Set
            End Property
            
            ''' <summary>
            ''' The user text is whatever the caller assigns. The row does not fill it from the
            ''' current login or any other source.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Property Created_User() As String
                Get
                    Return CType(Me(Me.tableFoDORDAVIOInstructionTrnHst.Created_UserColumn),String)
                End Get
                Set
                    Me(Me.tableFoDORDAVIOInstructionTrnHst.Created_UserColumn) = value
                End Set
            End Property
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Property Cancelled_TimeStamp() As Date
                Get
                    ' If no cancellation is recorded and the column holds DBNull, this getter
                    ' throws InvalidCastException. Test the row with IsNull on the table's
                    ' Cancelled_TimeStampColumn before reading it.
                    Return CType(Me(Me.tableFoDORDAVIOInstructionTrnHst.Cancelled_TimeStampColumn),Date)
                End Get
                Set
                    ' Once this setter runs, IsNull on the column turns False. Clearing it again
                    ' means assigning DBNull.Value through the row indexer, which throws
                    ' NoNullAllowedException if the column's AllowDBNull is False.
                    Me(Me.tableFoDORDAVIOInstructionTrnHst.Cancelled_TimeStampColumn) = value
                End Set
            End Property
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Property Cancelled_User() As String
                Get
                    ' A row can hold a Cancelled_User with a DBNull Cancelled_TimeStamp, or the
                    ' reverse. Each getter reads its own column and neither checks the other.
                    Return CType(Me(Me.tableFoDORDAVIOInstructionTrnHst.Cancelled_UserColumn),String)
                End Get
                Set
                    Me(Me.tableFoDORDAVIOInstructionTrnHst.Cancelled_UserColumn) = value
                End Set
            End Property
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Property Executed_TimeStamp() As Date
                Get
                    ' Same as the cancellation stamp: a DBNull execution time throws
                    ' InvalidCastException on read. Check IsNull on Executed_TimeStampColumn
                    ' first.
                    Return CType(Me(Me.tableFoDORDAVIOInstructionTrnHst.Executed_TimeStampColumn),Date)
                End Get
                Set
                    ' Nothing links the executed and cancelled columns, so a row can carry both
                    ' stamps at once. Code that treats them as exclusive has to test both columns
                    ' itself.
                    Me(Me.tableFoDORDAVIOInstructionTrnHst.Executed_TimeStampColumn) = value
                End Set
            End Property
            
            ''' <summary>
            ''' For a row with no execution recorded, a DBNull user here throws InvalidCastException
            ''' on read, just as the timestamp does. Test IsNull on Executed_UserColumn first.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Property Executed_User() As String
                Get
                    Return CType(Me(Me.tableFoDORDAVIOInstructionTrnHst.Executed_UserColumn),String)
                End Get
                Set
                    Me(Me.tableFoDORDAVIOInstructionTrnHst.Executed_UserColumn) = value
                End Set
            End Property
        End Class
        
        '''<summary>
        '''Represents strongly named DataRow class.
        '''</summary>
        Partial Public Class FoDORDAVIOInstructionTrnRow
            Inherits Global.System.Data.DataRow
            
            ''' <summary>
            ''' DataRowBuilder cannot be created by user code, and this constructor is Friend. New
            ''' rows therefore come from the owning table, never from a direct New.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
                ' After the base constructor the row exists but stays Detached until it is added
                ' to the table's Rows collection. Columns can be read and written in that state,
                ' and RowState reports Detached.
                MyBase.New(rb)
                ' This must come after MyBase.New, because Me.Table is set from the builder there.
                ' Caching the typed table lets every accessor reach its column object directly
                ' instead of looking it up by name. The cast holds because the builder belongs to
                ' the FoDORDAVIOInstructionTrnDataTable that is creating the row.
                Me.tableFoDORDAVIOInstructionTrn = CType(Me.Table,FoDORDAVIOInstructionTrnDataTable)
            End Sub
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Property qInstructionID() As String
                Get
                    ' qInstructionID, qRepresentativeID and qProductType are read without a Try
                    ' block. A DBNull in any of them surfaces as InvalidCastException, not
                    ' StrongTypingException.
                    Return CType(Me(Me.tableFoDORDAVIOInstructionTrn.qInstructionIDColumn),String)
                End Get
                Set
                    ' Whether two rows may share a qInstructionID depends on the table's
                    ' constraints. With a unique constraint and EnforceConstraints True, a
                    ' duplicate assignment throws ConstraintException; otherwise the duplicate is
                    ' stored.
                    Me(Me.tableFoDORDAVIOInstructionTrn.qInstructionIDColumn) = value
                End Set
            End Property
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Property qRepresentativeID() As String
                Get
                    Return CType(Me(Me.tableFoDORDAVIOInstructionTrn.qRepresentativeIDColumn),String)
                End Get
                Set
                    Me(Me.tableFoDORDAVIOInstructionTrn.qRepresentativeIDColumn) = value
                End Set
            End Property
            
            ''' <summary>
            ''' TradeDate and SettleDate are separate columns. No check here requires SettleDate to
            ''' fall on or after TradeDate, so a row can hold a settle date earlier than its trade
            ''' date.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Property TradeDate() As Date
                Get
                    ' Only InvalidCastException is caught here. Reading a deleted row still throws
                    ' DeletedRowInaccessibleException, and any other failure passes through
                    ' unchanged.
                    Try 
                        ' Testing IsNull on TradeDateColumn before reading avoids the exception
                        ' path entirely. That matters when many rows lack a date, because each
                        ' thrown exception is far slower than the IsNull check.
                        Return CType(Me(Me.tableFoDORDAVIOInstructionTrn.TradeDateColumn),Date)
                    Catch e As Global.System.InvalidCastException
                        ' Any InvalidCastException from the conversion gets this DBNull text,
                        ' including a stored value that is not null but cannot become a Date. The
                        ' original exception is kept as the inner exception, so check it when the
                        ' message does not fit the data.
                        Throw New Global.System.Data.StrongTypingException("The value for column 'TradeDate' in table 'FoDORDAVIOInstructionTrn' is DBNull.", e)
                    End Try
                End Get
                Set
                    ' Date is a value type, so assigning Nothing stores 1/1/0001 00:00:00, not
                    ' DBNull. The same holds for the Double and Decimal setters, where Nothing
                    ' stores 0. None of these typed setters can clear a column back to DBNull.
                    Me(Me.tableFoDORDAVIOInstructionTrn.TradeDateColumn) = value
                End Set
            End Property
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Property SettleDate() As Date
                Get
                    Try 
                        Return CType(Me(Me.tableFoDORDAVIOInstructionTrn.SettleDateColumn),Date)
                    Catch e As Global.System.InvalidCastException
                        ' StrongTypingException derives from DataException, so a Catch for
                        ' DataException also handles it. A Catch for InvalidCastException alone
                        ' does not.
                        Throw New Global.System.Data.StrongTypingException("The value for column 'SettleDate' in table 'FoDORDAVIOInstructionTrn' is DBNull.", e)
                    End Try
                End Get
                Set
                    ' Outside an edit, each separate write to TradeDate and SettleDate raises its
                    ' own RowChanging and RowChanged pair. Calling BeginEdit before both writes
                    ' and EndEdit after them raises a single pair at EndEdit.
                    Me(Me.tableFoDORDAVIOInstructionTrn.SettleDateColumn) = value
                End Set
            End Property
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Property qTrnCode() As String
                Get
                    Try 
                        ' An empty string is a value, not DBNull, so it comes back as "" with no
                        ' exception. Only DBNull leads to the StrongTypingException below.
                        Return CType(Me(Me.tableFoDORDAVIOInstructionTrn.qTrnCodeColumn),String)
                    Catch e As Global.System.InvalidCastException
                        Throw New Global.System.Data.StrongTypingException("The value for column 'qTrnCode' in table 'FoDORDAVIOInstructionTrn' is DBNull.", e)
                    End Try
                End Get
                Set
                    Me(Me.tableFoDORDAVIOInstructionTrn.qTrnCodeColumn) = value
                End Set
            End Property
            
            ''' <summary>
            ''' qFundCode on this row and qFundCode on the Hst row map to different DataColumn
            ''' objects in different tables. Setting one never changes the other.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Property qFundCode() As String
                Get
                    Try 
                        Return CType(Me(Me.tableFoDORDAVIOInstructionTrn.qFundCodeColumn),String)
                    Catch e As Global.System.InvalidCastException
                        Throw New Global.System.Data.StrongTypingException("The value for column 'qFundCode' in table 'FoDORDAVIOInstructionTrn' is DBNull.", e)
                    End Try
                End Get
                Set
                    Me(Me.tableFoDORDAVIOInstructionTrn.qFundCodeColumn) = value
                End Set
            End Property
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Property qStockCode() As String
                Get
                    Try 
                        Return CType(Me(Me.tableFoDORDAVIOInstructionTrn.qStockCodeColumn),String)
                    Catch e As Global.System.InvalidCastException
                        Throw New Global.System.Data.StrongTypingException("The value for column 'qStockCode' in table 'FoDORDAVIOInstructionTrn' is DBNull.", e)
                    End Try
                End Get
                Set
                    Me(Me.tableFoDORDAVIOInstructionTrn.qStockCodeColumn) = value
                End Set
            End Property
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Property qProductType() As String
                Get
                    ' Unlike qStockCode and qCPCode on either side, this getter has no Try block.
                    ' A caller that catches only StrongTypingException around these reads will not
                    ' catch a DBNull failure here.
                    Return CType(Me(Me.tableFoDORDAVIOInstructionTrn.qProductTypeColumn),String)
                End Get
                Set
                    Me(Me.tableFoDORDAVIOInstructionTrn.qProductTypeColumn) = value
                End Set
            End Property
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Property qCPCode() As String
                Get
                    Try 
                        Return CType(Me(Me.tableFoDORDAVIOInstructionTrn.qCPCodeColumn),String)
                    Catch e As Global.System.InvalidCastException
                        Throw New Global.System.Data.StrongTypingException("The value for column 'qCPCode' in table 'FoDORDAVIOInstructionTrn' is DBNull.", e)
                    End Try
                End Get
                Set
                    Me(Me.tableFoDORDAVIOInstructionTrn.qCPCodeColumn) = value
                End Set
            End Property
            
            ''' <summary>
            ''' Unit here and Unit on the Hst row are both Decimal, so copying a value from one row
            ''' class to the other keeps every digit and its scale.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Property Unit() As Decimal
                Get
                    Try 
                        Return CType(Me(Me.tableFoDORDAVIOInstructionTrn.UnitColumn),Decimal)
                    Catch e As Global.System.InvalidCastException
                        Throw New Global.System.Data.StrongTypingException("The value for column 'Unit' in table 'FoDORDAVIOInstructionTrn' is DBNull.", e)
                    End Try
                End Get
                Set
                    ' Decimal arithmetic done before this assignment throws OverflowException when
                    ' a result passes about 7.9E+28. A sum of units therefore fails with an error
                    ' instead of storing a wrapped total.
                    Me(Me.tableFoDORDAVIOInstructionTrn.UnitColumn) = value
                End Set
            End Property
            
            ''' <summary>
            ''' Double, so the stored price is the nearest binary fraction of what was assigned. For
            ''' example, 0.1 is not held exactly, and sums of prices can differ in the last digits
            ''' from the decimal arithmetic used for Unit.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Property Price() As Double
                Get
                    Try 
                        ' Math.Round(Price, 2) rounds halves to even by default. A stored 2.125,
                        ' which Double holds exactly, gives 2.12, not 2.13.
                        Return CType(Me(Me.tableFoDORDAVIOInstructionTrn.PriceColumn),Double)
                    Catch e As Global.System.InvalidCastException
                        Throw New Global.System.Data.StrongTypingException("The value for column 'Price' in table 'FoDORDAVIOInstructionTrn' is DBNull.", e)
                    End Try
                End Get
                Set
                    ' A Decimal assigned here widens to Double implicitly, even under Option
                    ' Strict On. Digits beyond about 15 to 17 significant figures are lost in that
                    ' conversion.
                    Me(Me.tableFoDORDAVIOInstructionTrn.PriceColumn) = value
                End Set
            End Property
            
            ''' <summary>
            ''' DCI_CurrencyPair, DCI_BaseCurrency and DCI_AltCurrency are stored independently.
            ''' Nothing here builds the pair text from the two currencies, so the three can disagree
            ''' after a partial update.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Property DCI_CurrencyPair() As String
                Get
                    Try 
                        Return CType(Me(Me.tableFoDORDAVIOInstructionTrn.DCI_CurrencyPairColumn),String)
                    Catch e As Global.System.InvalidCastException
                        ' The message is split only to keep the source line short. At run time it
                        ' joins into the same "is DBNull." text used for the other columns. A
                        ' search of this file for that full phrase will therefore miss
                        ' DCI_CurrencyPair, DCI_BaseCurrency, DCI_AltCurrency, DCI_StrikeRate,
                        ' FX_BuyRetailAmt, FX_SellRetailAmt, FX_ExchgRateRetail, FX_SettCurrency
                        ' and FX_CurrencyPair.
                        Throw New Global.System.Data.StrongTypingException("The value for column 'DCI_CurrencyPair' in table 'FoDORDAVIOInstructionTrn' is DBN"& _ 
                                "ull.", e)
                    End Try
                End Get
                Set
                    Me(Me.tableFoDORDAVIOInstructionTrn.DCI_CurrencyPairColumn) = value
                End Set
            End Property
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Property DCI_BaseCurrency() As String
                Get
                    Try 
                        Return CType(Me(Me.tableFoDORDAVIOInstructionTrn.DCI_BaseCurrencyColumn),String)
                    Catch e As Global.System.InvalidCastException
                        Throw New Global.System.Data.StrongTypingException("The value for column 'DCI_BaseCurrency' in table 'FoDORDAVIOInstructionTrn' is DBN"& _ 
                                "ull.", e)
                    End Try
                End Get
                Set
                    Me(Me.tableFoDORDAVIOInstructionTrn.DCI_BaseCurrencyColumn) = value
                End Set
            End Property
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Property DCI_AltCurrency() As String
                Get
                    Try 
                        Return CType(Me(Me.tableFoDORDAVIOInstructionTrn.DCI_AltCurrencyColumn),String)
                    Catch e As Global.System.InvalidCastException
                        Throw New Global.System.Data.StrongTypingException("The value for column 'DCI_AltCurrency' in table 'FoDORDAVIOInstructionTrn' is DBNul"& _ 
                                "l.", e)
                    End Try
                End Get
                Set
                    Me(Me.tableFoDORDAVIOInstructionTrn.DCI_AltCurrencyColumn) = value
                End Set
            End Property
            
            ''' <summary>
            ''' Double with no unit implied by the row. The getter returns the stored number as is,
            ''' and a DBNull tenor raises StrongTypingException like the other DCI columns.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Property DCI_Tenor() As Double
                Get
                    Try 
                        Return CType(Me(Me.tableFoDORDAVIOInstructionTrn.DCI_TenorColumn),Double)
                    Catch e As Global.System.InvalidCastException
                        Throw New Global.System.Data.StrongTypingException("The value for column 'DCI_Tenor' in table 'FoDORDAVIOInstructionTrn' is DBNull.", e)
                    End Try
                End Get
                Set
                    ' An Integer assigned to DCI_Tenor widens to Double without loss for every
                    ' value in Integer range, so a whole-number tenor reads back unchanged.
                    Me(Me.tableFoDORDAVIOInstructionTrn.DCI_TenorColumn) = value
                End Set
            End Property
            
            ''' <summary>
            ''' Spot and strike rates are each the nearest Double to their source value. Two rates
            ''' that print the same can still fail an = test, while a difference test against a
            ''' small tolerance does not.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Property DCI_SpotRate() As Double
                Get
                    Try 
                        Return CType(Me(Me.tableFoDORDAVIOInstructionTrn.DCI_SpotRateColumn),Double)
                    Catch e As Global.System.InvalidCastException
                        Throw New Global.System.Data.StrongTypingException("The value for column 'DCI_SpotRate' in table 'FoDORDAVIOInstructionTrn' is DBNull.", e)
                    End Try
                End Get
                Set
                    Me(Me.tableFoDORDAVIOInstructionTrn.DCI_SpotRateColumn) = value
                End Set
            End Property
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Property DCI_StrikeRate() As Double
                Get
                    Try 
                        Return CType(Me(Me.tableFoDORDAVIOInstructionTrn.DCI_StrikeRateColumn),Double)
                    Catch e As Global.System.InvalidCastException
                        Throw New Global.System.Data.StrongTypingException("The value for column 'DCI_StrikeRate' in table 'FoDORDAVIOInstructionTrn' is DBNull"& _ 
                                ".", e)
                    End Try
                End Get
                Set
                    Me(Me.tableFoDORDAVIOInstructionTrn.DCI_StrikeRateColumn) = value
                End Set
            End Property
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Property DCI_Yield() As Double
                Get
                    Try 
                        ' The yield is read as a plain Double. The row stores whatever was
                        ' assigned, so it does not fix whether 0.05 or 5 is the form used.
                        Return CType(Me(Me.tableFoDORDAVIOInstructionTrn.DCI_YieldColumn),Double)
                    Catch e As Global.System.InvalidCastException
                        Throw New Global.System.Data.StrongTypingException("The value for column 'DCI_Yield' in table 'FoDORDAVIOInstructionTrn' is DBNull.", e)
                    End Try
                End Get
                Set
                    Me(Me.tableFoDORDAVIOInstructionTrn.DCI_YieldColumn) = value
                End Set
            End Property
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Property FX_BuyCur() As String
                Get
                    Try 
                        ' FX_BuyCur and FX_SellCur are separate strings. The row does not stop
                        ' both from holding the same currency, nor require them to match
                        ' FX_CurrencyPair.
                        Return CType(Me(Me.tableFoDORDAVIOInstructionTrn.FX_BuyCurColumn),String)
                    Catch e As Global.System.InvalidCastException
                        Throw New Global.System.Data.StrongTypingException("The value for column 'FX_BuyCur' in table 'FoDORDAVIOInstructionTrn' is DBNull.", e)
                    End Try
                End Get
                Set
                    Me(Me.tableFoDORDAVIOInstructionTrn.FX_BuyCurColumn) = value
                End Set
            End Property
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Property FX_SellCur() As String
                Get
                    Try 
                        Return CType(Me(Me.tableFoDORDAVIOInstructionTrn.FX_SellCurColumn),String)
                    Catch e As Global.System.InvalidCastException
                        Throw New Global.System.Data.StrongTypingException("The value for column 'FX_SellCur' in table 'FoDORDAVIOInstructionTrn' is DBNull.", e)
                    End Try
                End Get
                Set
                    Me(Me.tableFoDORDAVIOInstructionTrn.FX_SellCurColumn) = value
                End Set
            End Property
            
            ''' <summary>
            ''' The buy and sell amounts are Decimal, while FX_ExchgRateRetail is Double. In Visual
            ''' Basic, Decimal times Double yields Double, so an amount derived from the rate
            ''' carries Double rounding unless it is converted back with CDec. The row does not tie
            ''' these values together, so changing one leaves the others as they were.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Property FX_BuyRetailAmt() As Decimal
                Get
                    Try 
                        Return CType(Me(Me.tableFoDORDAVIOInstructionTrn.FX_BuyRetailAmtColumn),Decimal)
                    Catch e As Global.System.InvalidCastException
                        Throw New Global.System.Data.StrongTypingException("The value for column 'FX_BuyRetailAmt' in table 'FoDORDAVIOInstructionTrn' is DBNu"& _ 
                                "ll.", e)
                    End Try
                End Get
                Set
                    Me(Me.tableFoDORDAVIOInstructionTrn.FX_BuyRetailAmtColumn) = value
                End Set
            End Property
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Property FX_SellRetailAmt() As Decimal
                Get
                    Try 
                        Return CType(Me(Me.tableFoDORDAVIOInstructionTrn.FX_SellRetailAmtColumn),Decimal)
                    Catch e As Global.System.InvalidCastException
                        Throw New Global.System.Data.StrongTypingException("The value for column 'FX_SellRetailAmt' in table 'FoDORDAVIOInstructionTrn' is DBN"& _ 
                                "ull.", e)
                    End Try
                End Get
                Set
                    Me(Me.tableFoDORDAVIOInstructionTrn.FX_SellRetailAmtColumn) = value
                End Set
            End Property
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Property FX_ExchgRateRetail() As Double
                Get
                    Try 
                        ' A rate of zero is accepted and returned as 0. Dividing a Decimal amount
                        ' by CDec of it throws DivideByZeroException, whereas dividing by the
                        ' Double rate gives Infinity, or NaN when the amount is also zero.
                        Return CType(Me(Me.tableFoDORDAVIOInstructionTrn.FX_ExchgRateRetailColumn),Double)
                    Catch e As Global.System.InvalidCastException
                        Throw New Global.System.Data.StrongTypingException("The value for column 'FX_ExchgRateRetail' in table 'FoDORDAVIOInstructionTrn' is D"& _ 
                                "BNull.", e)
                    End Try
                End Get
                Set
                    Me(Me.tableFoDORDAVIOInstructionTrn.FX_ExchgRateRetailColumn) = value
                End Set
            End Property
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Property FX_SettCurrency() As String
                Get
                    ' FX_SettCurrency is not tied to FX_BuyCur or FX_SellCur. The row accepts a
                    ' settlement currency that matches neither of them.
                    Try 
                        Return CType(Me(Me.tableFoDORDAVIOInstructionTrn.FX_SettCurrencyColumn),String)
                    Catch e As Global.System.InvalidCastException
                        Throw New Global.System.Data.StrongTypingException("The value for column 'FX_SettCurrency' in table 'FoDORDAVIOInstructionTrn' is DBNu"& _ 
                                "ll.", e)
                    End Try
                End Get
                Set
                    Me(Me.tableFoDORDAVIOInstructionTrn.FX_SettCurrencyColumn) = value
                End Set
            End Property
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Property FX_CurrencyPair() As String
                Get
                    Try 
                        Return CType(Me(Me.tableFoDORDAVIOInstructionTrn.FX_CurrencyPairColumn),String)
                    Catch e As Global.System.InvalidCastException
                        Throw New Global.System.Data.StrongTypingException("The value for column 'FX_CurrencyPair' in table 'FoDORDAVIOInstructionTrn' is DBNu"& _ 
                                "ll.", e)
                    End Try
                End Get
                Set
                    ' Like DCI_CurrencyPair, this setter stores the text as given. It neither
                    ' parses the pair nor updates FX_BuyCur and FX_SellCur from it.
                    Me(Me.tableFoDORDAVIOInstructionTrn.FX_CurrencyPairColumn) = value
                End Set
            End Property
            
        End Class
        
    End Class
    
End Namespace
