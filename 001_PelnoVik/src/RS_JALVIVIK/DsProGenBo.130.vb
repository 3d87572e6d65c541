' Presents one row of the sp_BBG_ZALRORENTranCsh table as typed properties, each reading or
' writing a single cell through the row's table field, which supplies the DataColumn objects used
' as indexer keys. Reads unwrap the stored Object with CType. Most of them turn the
' InvalidCastException raised by a DBNull cell into a StrongTypingException that names the column
' and table. The three Date getters and the Decimal getter have no such wrapping, so a failed read
' there escapes as the raw InvalidCastException. Reading a cell that may be empty safely means
' calling the matching IsXNull function first, and clearing a cell needs the SetXNull sub, because
' a typed setter cannot pass DBNull. Option Strict Off lets these CType calls use the Visual Basic
' runtime conversions, which can widen, narrow or round boxed values.
Option Strict Off
Option Explicit On

Imports System
Imports System.Data

Namespace RS_JALVIVIK
    
    Partial Public Class DsProGenBo
        Inherits Global.System.Data.DataSet
        
        Partial Public Class sp_BBG_ZALRORENTranCshRow
            Inherits Global.System.Data.DataRow
            
            ''' <summary>
            ''' Reads and writes the PP_NUMBER cell. The cell is found by its DataColumn object
            ''' rather than by a name or ordinal, so no string lookup happens on each access.
            ''' DebuggerNonUserCode marks the accessor as non-user code, so Just My Code stepping
            ''' passes over it.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Property PP_NUMBER() As String
                Get
                    ' Only InvalidCastException is caught. Anything else thrown while reading the
                    ' cell, such as the exception for reading a deleted row, passes out unchanged.
                    Try 
                        ' The indexer returns the current version of the cell as Object, and CType
                        ' unwraps it to String. For example, a cell holding "ABC123" returns
                        ' "ABC123", while a cell holding DBNull.Value makes the conversion throw
                        ' and control moves to the Catch.
                        Return CType(Me(Me.tablesp_BBG_ZALRORENTranCsh.PP_NUMBERColumn),String)
                    Catch e As Global.System.InvalidCastException
                        ' The cast failure is kept as the inner exception, so its stack stays
                        ' available. The message assumes DBNull as the cause, but any
                        ' InvalidCastException raised inside the Try arrives here with the same
                        ' text.
                        Throw New Global.System.Data.StrongTypingException("The value for column 'PP_NUMBER' in table 'sp_BBG_ZALRORENTranCsh' is DBNull.", e)
                    End Try
                End Get
                Set
                    ' Assigning through the indexer updates the current version and raises the
                    ' table's ColumnChanging and ColumnChanged events. Outside an explicit edit,
                    ' this moves an attached Unchanged row to Modified. To store DBNull, call
                    ' SetPP_NUMBERNull rather than this setter.
                    Me(Me.tablesp_BBG_ZALRORENTranCsh.PP_NUMBERColumn) = value
                End Set
            End Property
            
            ''' <summary>
            ''' TICKER uses the same String pattern: the getter rejects DBNull with a
            ''' StrongTypingException, and the setter writes straight into the row. Call
            ''' IsTICKERNull first wherever the source may leave the cell empty.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Property TICKER() As String
                Get
                    Try 
                        ' For example, with TICKER holding DBNull, IsTICKERNull returns True and
                        ' this line throws. The property therefore can't serve as a null-tolerant
                        ' read.
                        Return CType(Me(Me.tablesp_BBG_ZALRORENTranCsh.TICKERColumn),String)
                    Catch e As Global.System.InvalidCastException
                        Throw New Global.System.Data.StrongTypingException("The value for column 'TICKER' in table 'sp_BBG_ZALRORENTranCsh' is DBNull.", e)
                    End Try
                End Get
                Set
                    ' An empty string written here is stored as text, which is different from
                    ' DBNull. IsTICKERNull stays False afterwards, and the getter returns "".
                    Me(Me.tablesp_BBG_ZALRORENTranCsh.TICKERColumn) = value
                End Set
            End Property
            
            ''' <summary>
            ''' This is a typed String view of PROGRAM_TYPE. Its null check and null setter are
            ''' IsPROGRAM_TYPENull and SetPROGRAM_TYPENull further down.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Property PROGRAM_TYPE() As String
                Get
                    Try 
                        Return CType(Me(Me.tablesp_BBG_ZALRORENTranCsh.PROGRAM_TYPEColumn),String)
                    Catch e As Global.System.InvalidCastException
                        ' A StrongTypingException with this text means the cell was empty or its
                        ' stored object couldn't become a String. The inner exception tells which
                        ' of the two happened.
                        Throw New Global.System.Data.StrongTypingException("The value for column 'PROGRAM_TYPE' in table 'sp_BBG_ZALRORENTranCsh' is DBNull.", e)
                    End Try
                End Get
                Set
                    Me(Me.tablesp_BBG_ZALRORENTranCsh.PROGRAM_TYPEColumn) = value
                End Set
            End Property
            
            ''' <summary>
            ''' COUPON is read as Double through CType. A DBNull cell fails the cast just as it does
            ''' for the String columns, and callers see the wrapped StrongTypingException.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Property COUPON() As Double
                Get
                    Try 
                        ' A stored 4.375 comes back unchanged. With Option Strict Off, CType also
                        ' accepts a boxed numeric of another type and converts it, so a boxed
                        ' Integer 5 would yield 5.0.
                        Return CType(Me(Me.tablesp_BBG_ZALRORENTranCsh.COUPONColumn),Double)
                    Catch e As Global.System.InvalidCastException
                        Throw New Global.System.Data.StrongTypingException("The value for column 'COUPON' in table 'sp_BBG_ZALRORENTranCsh' is DBNull.", e)
                    End Try
                End Get
                Set
                    ' Double has no null value, so this setter always writes a number. A 0.0
                    ' written here is a real zero and IsCOUPONNull reports False; recording an
                    ' absent coupon takes SetCOUPONNull.
                    Me(Me.tablesp_BBG_ZALRORENTranCsh.COUPONColumn) = value
                End Set
            End Property
            
            ''' <summary>
            ''' This getter has no Try. A DBNull cell escapes as a plain InvalidCastException
            ''' instead of StrongTypingException, so a handler that catches only
            ''' StrongTypingException will miss it.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Property MATURITY_DATE() As Date
                Get
                    ' Unboxing returns the stored Date exactly as held, including its Kind. No
                    ' time-zone or format conversion happens in this getter.
                    Return CType(Me(Me.tablesp_BBG_ZALRORENTranCsh.MATURITY_DATEColumn),Date)
                End Get
                Set
                    ' Assigning Nothing to a Date gives Date.MinValue (1 January of year 1,
                    ' midnight), and that value would be stored, not DBNull.
                    Me(Me.tablesp_BBG_ZALRORENTranCsh.MATURITY_DATEColumn) = value
                End Set
            End Property
            
            ''' <summary>
            ''' CURRENCY is a String cell read and written directly. Guard reads with IsCURRENCYNull
            ''' when a row may have no currency value.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Property CURRENCY() As String
                Get
                    Try 
                        Return CType(Me(Me.tablesp_BBG_ZALRORENTranCsh.CURRENCYColumn),String)
                    Catch e As Global.System.InvalidCastException
                        Throw New Global.System.Data.StrongTypingException("The value for column 'CURRENCY' in table 'sp_BBG_ZALRORENTranCsh' is DBNull.", e)
                    End Try
                End Get
                Set
                    ' The text is stored as given. No case folding, trimming or code check happens
                    ' here, so "usd" and "USD" stay distinct values.
                    Me(Me.tablesp_BBG_ZALRORENTranCsh.CURRENCYColumn) = value
                End Set
            End Property
            
            ''' <summary>
            ''' SERIES is read as a 64-bit Long, so values beyond the Integer range survive the
            ''' round trip. For example, 3000000000 comes back intact here, while converting it to
            ''' Integer would overflow.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Property SERIES() As Long
                Get
                    Try 
                        ' Under Option Strict Off, CType from Object to Long uses the Visual Basic
                        ' conversion helpers. If the cell held a boxed Double with a fraction, it
                        ' would be rounded to the nearest even integer, so 2.5 would become 2 and
                        ' 3.5 would become 4.
                        Return CType(Me(Me.tablesp_BBG_ZALRORENTranCsh.SERIESColumn),Long)
                    Catch e As Global.System.InvalidCastException
                        Throw New Global.System.Data.StrongTypingException("The value for column 'SERIES' in table 'sp_BBG_ZALRORENTranCsh' is DBNull.", e)
                    End Try
                End Get
                Set
                    ' The Long is boxed into the cell. The column's own DataType decides whether
                    ' it is stored as is or converted, and a failed conversion is raised by the
                    ' DataRow setter.
                    Me(Me.tablesp_BBG_ZALRORENTranCsh.SERIESColumn) = value
                End Set
            End Property
            
            ''' <summary>
            ''' PERM_RULE is a String view with the same DBNull rule as the other wrapped getters.
            ''' Its check and clear pair are IsPERM_RULENull and SetPERM_RULENull near the end.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Property PERM_RULE() As String
                Get
                    Try 
                        Return CType(Me(Me.tablesp_BBG_ZALRORENTranCsh.PERM_RULEColumn),String)
                    Catch e As Global.System.InvalidCastException
                        Throw New Global.System.Data.StrongTypingException("The value for column 'PERM_RULE' in table 'sp_BBG_ZALRORENTranCsh' is DBNull.", e)
                    End Try
                End Get
                Set
                    Me(Me.tablesp_BBG_ZALRORENTranCsh.PERM_RULEColumn) = value
                End Set
            End Property
            
            ''' <summary>
            ''' COUPON_FREQUENCY is held as String, so any frequency code comes back exactly as
            ''' stored, with no parsing or range check here.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Property COUPON_FREQUENCY() As String
                Get
                    Try 
                        Return CType(Me(Me.tablesp_BBG_ZALRORENTranCsh.COUPON_FREQUENCYColumn),String)
                    Catch e As Global.System.InvalidCastException
                        ' The two literals are joined with & into one message of the same form as
                        ' the others. The split only wraps the source line.
                        Throw New Global.System.Data.StrongTypingException("The value for column 'COUPON_FREQUENCY' in table 'sp_BBG_ZALRORENTranCsh' is D"& _ 
                                "BNull.", e)
                    End Try
                End Get
                Set
                    Me(Me.tablesp_BBG_ZALRORENTranCsh.COUPON_FREQUENCYColumn) = value
                End Set
            End Property
            
            ''' <summary>
            ''' Despite its name, this column is typed String, so no date parsing occurs. A caller
            ''' that wants a Date must convert the text itself and deal with its format and any
            ''' failure.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Property FIRST_COUPON_DATE() As String
                Get
                    Try 
                        Return CType(Me(Me.tablesp_BBG_ZALRORENTranCsh.FIRST_COUPON_DATEColumn),String)
                    Catch e As Global.System.InvalidCastException
                        ' As with the other wrapped getters, the inner InvalidCastException is
                        ' kept for diagnosis.
                        Throw New Global.System.Data.StrongTypingException("The value for column 'FIRST_COUPON_DATE' in table 'sp_BBG_ZALRORENTranCsh' is DBN"& _ 
                                "ull.", e)
                    End Try
                End Get
                Set
                    Me(Me.tablesp_BBG_ZALRORENTranCsh.FIRST_COUPON_DATEColumn) = value
                End Set
            End Property
            
            ''' <summary>
            ''' DELIVERY_TYPE is a plain String column. The getter throws on DBNull, and the setter
            ''' stores the text unchanged.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Property DELIVERY_TYPE() As String
                Get
                    Try 
                        Return CType(Me(Me.tablesp_BBG_ZALRORENTranCsh.DELIVERY_TYPEColumn),String)
                    Catch e As Global.System.InvalidCastException
                        Throw New Global.System.Data.StrongTypingException("The value for column 'DELIVERY_TYPE' in table 'sp_BBG_ZALRORENTranCsh' is DBNull.", e)
                    End Try
                End Get
                Set
                    Me(Me.tablesp_BBG_ZALRORENTranCsh.DELIVERY_TYPEColumn) = value
                End Set
            End Property
            
            ''' <summary>
            ''' USER_DEFINED_ID is a String cell. Nothing here enforces uniqueness across rows; any
            ''' such constraint would belong to the table.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Property USER_DEFINED_ID() As String
                Get
                    Try 
                        Return CType(Me(Me.tablesp_BBG_ZALRORENTranCsh.USER_DEFINED_IDColumn),String)
                    Catch e As Global.System.InvalidCastException
                        ' This is another message split across two literals. The resulting text
                        ' matches the pattern of the single-line messages.
                        Throw New Global.System.Data.StrongTypingException("The value for column 'USER_DEFINED_ID' in table 'sp_BBG_ZALRORENTranCsh' is DBNul"& _ 
                                "l.", e)
                    End Try
                End Get
                Set
                    Me(Me.tablesp_BBG_ZALRORENTranCsh.USER_DEFINED_IDColumn) = value
                End Set
            End Property
            
            ''' <summary>
            ''' SETTLE_TYPE is an Integer code. A returned 0 is a stored zero, never a missing
            ''' value, because DBNull makes the getter throw instead of returning a default.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Property SETTLE_TYPE() As Integer
                Get
                    Try 
                        ' Under Option Strict Off, a boxed value of another numeric type would be
                        ' converted here. A value outside the 32-bit range raises
                        ' OverflowException, which is not caught and passes through unwrapped.
                        Return CType(Me(Me.tablesp_BBG_ZALRORENTranCsh.SETTLE_TYPEColumn),Integer)
                    Catch e As Global.System.InvalidCastException
                        Throw New Global.System.Data.StrongTypingException("The value for column 'SETTLE_TYPE' in table 'sp_BBG_ZALRORENTranCsh' is DBNull.", e)
                    End Try
                End Get
                Set
                    Me(Me.tablesp_BBG_ZALRORENTranCsh.SETTLE_TYPEColumn) = value
                End Set
            End Property
            
            ''' <summary>
            ''' CALC_TYPE is an Integer code read with the same DBNull-to-StrongTypingException
            ''' behaviour as SETTLE_TYPE.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Property CALC_TYPE() As Integer
                Get
                    Try 
                        Return CType(Me(Me.tablesp_BBG_ZALRORENTranCsh.CALC_TYPEColumn),Integer)
                    Catch e As Global.System.InvalidCastException
                        Throw New Global.System.Data.StrongTypingException("The value for column 'CALC_TYPE' in table 'sp_BBG_ZALRORENTranCsh' is DBNull.", e)
                    End Try
                End Get
                Set
                    Me(Me.tablesp_BBG_ZALRORENTranCsh.CALC_TYPEColumn) = value
                End Set
            End Property
            
            ''' <summary>
            ''' DAY_TYPE is an Integer code column. Any meaning of its values lies outside this
            ''' accessor, which only converts and stores.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Property DAY_TYPE() As Integer
                Get
                    Try 
                        Return CType(Me(Me.tablesp_BBG_ZALRORENTranCsh.DAY_TYPEColumn),Integer)
                    Catch e As Global.System.InvalidCastException
                        Throw New Global.System.Data.StrongTypingException("The value for column 'DAY_TYPE' in table 'sp_BBG_ZALRORENTranCsh' is DBNull.", e)
                    End Try
                End Get
                Set
                    Me(Me.tablesp_BBG_ZALRORENTranCsh.DAY_TYPEColumn) = value
                End Set
            End Property
            
            ''' <summary>
            ''' ANNOUNCE_DATE is a date-named column kept as String, unlike MATURITY_DATE and
            ''' ISSUE_DATE, which are Date. Comparisons on it are textual: "9" sorts after "10".
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Property ANNOUNCE_DATE() As String
                Get
                    Try 
                        Return CType(Me(Me.tablesp_BBG_ZALRORENTranCsh.ANNOUNCE_DATEColumn),String)
                    Catch e As Global.System.InvalidCastException
                        Throw New Global.System.Data.StrongTypingException("The value for column 'ANNOUNCE_DATE' in table 'sp_BBG_ZALRORENTranCsh' is DBNull.", e)
                    End Try
                End Get
                Set
                    Me(Me.tablesp_BBG_ZALRORENTranCsh.ANNOUNCE_DATEColumn) = value
                End Set
            End Property
            
            ''' <summary>
            ''' PAR_AMOUNT is a 32-bit Integer, so the largest amount it can carry is 2,147,483,647.
            ''' A larger figure can't reach this setter without overflowing in the caller's
            ''' conversion first.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Property PAR_AMOUNT() As Integer
                Get
                    Try 
                        Return CType(Me(Me.tablesp_BBG_ZALRORENTranCsh.PAR_AMOUNTColumn),Integer)
                    Catch e As Global.System.InvalidCastException
                        Throw New Global.System.Data.StrongTypingException("The value for column 'PAR_AMOUNT' in table 'sp_BBG_ZALRORENTranCsh' is DBNull.", e)
                    End Try
                End Get
                Set
                    Me(Me.tablesp_BBG_ZALRORENTranCsh.PAR_AMOUNTColumn) = value
                End Set
            End Property
            
            ''' <summary>
            ''' Like MATURITY_DATE, this getter has no Try. A DBNull ISSUE_DATE surfaces as
            ''' InvalidCastException rather than StrongTypingException.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Property ISSUE_DATE() As Date
                Get
                    Return CType(Me(Me.tablesp_BBG_ZALRORENTranCsh.ISSUE_DATEColumn),Date)
                End Get
                Set
                    ' A Date variable left at its default writes Date.MinValue here, which a later
                    ' reader can't tell apart from a real stored date.
                    Me(Me.tablesp_BBG_ZALRORENTranCsh.ISSUE_DATEColumn) = value
                End Set
            End Property
            
            ''' <summary>
            ''' MIN_PIECE is exposed as String. Any numeric use needs a conversion by the caller,
            ''' and that conversion can fail on non-numeric text.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Property MIN_PIECE() As String
                Get
                    Try 
                        Return CType(Me(Me.tablesp_BBG_ZALRORENTranCsh.MIN_PIECEColumn),String)
                    Catch e As Global.System.InvalidCastException
                        Throw New Global.System.Data.StrongTypingException("The value for column 'MIN_PIECE' in table 'sp_BBG_ZALRORENTranCsh' is DBNull.", e)
                    End Try
                End Get
                Set
                    Me(Me.tablesp_BBG_ZALRORENTranCsh.MIN_PIECEColumn) = value
                End Set
            End Property
            
            ''' <summary>
            ''' FIRST_SETTLE_DATE is read as Date without a Try, so callers must handle
            ''' InvalidCastException themselves for an empty cell.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Property FIRST_SETTLE_DATE() As Date
                Get
                    Return CType(Me(Me.tablesp_BBG_ZALRORENTranCsh.FIRST_SETTLE_DATEColumn),Date)
                End Get
                Set
                    Me(Me.tablesp_BBG_ZALRORENTranCsh.FIRST_SETTLE_DATEColumn) = value
                End Set
            End Property
            
            ''' <summary>
            ''' MIN_INCREMENT is String-typed, with the same treatment as MIN_PIECE: any arithmetic
            ''' needs an explicit conversion outside this class.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Property MIN_INCREMENT() As String
                Get
                    Try 
                        Return CType(Me(Me.tablesp_BBG_ZALRORENTranCsh.MIN_INCREMENTColumn),String)
                    Catch e As Global.System.InvalidCastException
                        Throw New Global.System.Data.StrongTypingException("The value for column 'MIN_INCREMENT' in table 'sp_BBG_ZALRORENTranCsh' is DBNull.", e)
                    End Try
                End Get
                Set
                    Me(Me.tablesp_BBG_ZALRORENTranCsh.MIN_INCREMENTColumn) = value
                End Set
            End Property
            
            ''' <summary>
            ''' ISSUE_AMOUNT is stored as text. Formatting such as thousands separators is kept
            ''' exactly as written, so parsing it depends on the culture in use.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Property ISSUE_AMOUNT() As String
                Get
                    Try 
                        Return CType(Me(Me.tablesp_BBG_ZALRORENTranCsh.ISSUE_AMOUNTColumn),String)
                    Catch e As Global.System.InvalidCastException
                        Throw New Global.System.Data.StrongTypingException("The value for column 'ISSUE_AMOUNT' in table 'sp_BBG_ZALRORENTranCsh' is DBNull.", e)
                    End Try
                End Get
                Set
                    Me(Me.tablesp_BBG_ZALRORENTranCsh.ISSUE_AMOUNTColumn) = value
                End Set
            End Property
            
            ''' <summary>
            ''' ISSUE_PRICE is also text. A value like "99.5" parses differently under cultures that
            ''' use a comma as the decimal separator.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Property ISSUE_PRICE() As String
                Get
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
            ''' Security is a String column read with the usual wrapped DBNull check.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Property Security() As String
                Get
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
            ''' Side is a String column. Any allowed set of values is not checked by this accessor.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Property Side() As String
                Get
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
            ''' Decimal keeps base-10 values exactly, so 0.1 plus 0.2 sums to 0.3 here, unlike with
            ''' Double. Like the Date getters, this one has no Try, so DBNull surfaces as a plain
            ''' InvalidCastException.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Property Quantity() As Decimal
                Get
                    Return CType(Me(Me.tablesp_BBG_ZALRORENTranCsh.QuantityColumn),Decimal)
                End Get
                Set
                    ' The Decimal is stored with its scale. Writing 100.50 keeps the trailing zero
                    ' in the boxed value.
                    Me(Me.tablesp_BBG_ZALRORENTranCsh.QuantityColumn) = value
                End Set
            End Property
            
            ''' <summary>
            ''' Account is a String column. Reading it on a row where it is DBNull throws a
            ''' StrongTypingException naming 'Account'.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Property Account() As String
                Get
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
            ''' Broker is a String column with the same read guard as Account.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Property Broker() As String
                Get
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
            ''' Price is an Integer, so it carries only whole values. With Option Strict Off, a
            ''' caller assigning a Double would have it rounded to even first: 99.5 becomes 100 and
            ''' 98.5 becomes 98.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Property Price() As Integer
                Get
                    Try 
                        Return CType(Me(Me.tablesp_BBG_ZALRORENTranCsh.PriceColumn),Integer)
                    Catch e As Global.System.InvalidCastException
                        Throw New Global.System.Data.StrongTypingException("The value for column 'Price' in table 'sp_BBG_ZALRORENTranCsh' is DBNull.", e)
                    End Try
                End Get
                Set
                    Me(Me.tablesp_BBG_ZALRORENTranCsh.PriceColumn) = value
                End Set
            End Property
            
            ''' <summary>
            ''' Trade_Flat is a String column. Its text is returned as stored, with no conversion to
            ''' Boolean.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Property Trade_Flat() As String
                Get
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
            ''' Reports whether OPERATION_TYPE holds DBNull in the current version, using
            ''' DataRow.IsNull with the column object. It returns a Boolean instead of throwing,
            ''' which makes it the check to run before a typed read.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Function IsOPERATION_TYPENull() As Boolean
                Return Me.IsNull(Me.tablesp_BBG_ZALRORENTranCsh.OPERATION_TYPEColumn)
            End Function
            
            ''' <summary>
            ''' Stores Convert.DBNull, the same object as DBNull.Value, through the indexer, so the
            ''' column-change events fire. A column whose AllowDBNull is False rejects it with
            ''' NoNullAllowedException.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Sub SetOPERATION_TYPENull()
                Me(Me.tablesp_BBG_ZALRORENTranCsh.OPERATION_TYPEColumn) = Global.System.Convert.DBNull
            End Sub
            
            ''' <summary>
            ''' For example, after SetPP_NUMBERNull this returns True and reading PP_NUMBER throws
            ''' StrongTypingException. After assigning "X", it returns False.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Function IsPP_NUMBERNull() As Boolean
                Return Me.IsNull(Me.tablesp_BBG_ZALRORENTranCsh.PP_NUMBERColumn)
            End Function
            
            ''' <summary>
            ''' This is the only way shown to put DBNull into PP_NUMBER, since the String setter
            ''' passes its value as given.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Sub SetPP_NUMBERNull()
                Me(Me.tablesp_BBG_ZALRORENTranCsh.PP_NUMBERColumn) = Global.System.Convert.DBNull
            End Sub
            
            ''' <summary>
            ''' Returns True only for DBNull. An empty string in TICKER counts as a value and yields
            ''' False.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Function IsTICKERNull() As Boolean
                Return Me.IsNull(Me.tablesp_BBG_ZALRORENTranCsh.TICKERColumn)
            End Function
            
            ''' <summary>
            ''' Clearing TICKER this way leaves the row Modified like any other assignment. If
            ''' changes are rejected, the previous text comes back.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Sub SetTICKERNull()
                Me(Me.tablesp_BBG_ZALRORENTranCsh.TICKERColumn) = Global.System.Convert.DBNull
            End Sub
            
            ''' <summary>
            ''' Checks PROGRAM_TYPE for DBNull without converting the cell, so it never raises the
            ''' cast error the property getter would.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Function IsPROGRAM_TYPENull() As Boolean
                Return Me.IsNull(Me.tablesp_BBG_ZALRORENTranCsh.PROGRAM_TYPEColumn)
            End Function
            
            ''' <summary>
            ''' After this call, the PROGRAM_TYPE getter throws until a new String is assigned.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Sub SetPROGRAM_TYPENull()
                Me(Me.tablesp_BBG_ZALRORENTranCsh.PROGRAM_TYPEColumn) = Global.System.Convert.DBNull
            End Sub
            
            ''' <summary>
            ''' For the Double column, this is the only way to tell an absent coupon from a stored
            ''' 0.0, because the getter can't return a sentinel.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Function IsCOUPONNull() As Boolean
                Return Me.IsNull(Me.tablesp_BBG_ZALRORENTranCsh.COUPONColumn)
            End Function
            
            ''' <summary>
            ''' Writes DBNull into COUPON. A later COUPON read throws StrongTypingException, and
            ''' IsCOUPONNull returns True.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Sub SetCOUPONNull()
                Me(Me.tablesp_BBG_ZALRORENTranCsh.COUPONColumn) = Global.System.Convert.DBNull
            End Sub
            
            ''' <summary>
            ''' Tests CURRENCY for DBNull in the current version. Running it before the getter
            ''' avoids the exception path.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Function IsCURRENCYNull() As Boolean
                Return Me.IsNull(Me.tablesp_BBG_ZALRORENTranCsh.CURRENCYColumn)
            End Function
            
            ''' <summary>
            ''' Marks CURRENCY as absent, which is different from storing an empty currency string.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Sub SetCURRENCYNull()
                Me(Me.tablesp_BBG_ZALRORENTranCsh.CURRENCYColumn) = Global.System.Convert.DBNull
            End Sub
            
            ''' <summary>
            ''' Lets callers tell a missing SERIES from a stored 0, since the Long getter throws on
            ''' DBNull rather than returning 0.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Function IsSERIESNull() As Boolean
                Return Me.IsNull(Me.tablesp_BBG_ZALRORENTranCsh.SERIESColumn)
            End Function
            
            ''' <summary>
            ''' Puts DBNull into SERIES. The Long setter can't do this because a Long is never null.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Sub SetSERIESNull()
                Me(Me.tablesp_BBG_ZALRORENTranCsh.SERIESColumn) = Global.System.Convert.DBNull
            End Sub
            
            ''' <summary>
            ''' This is the last null check in the class, and it reads PERM_RULE without conversion.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Function IsPERM_RULENull() As Boolean
                Return Me.IsNull(Me.tablesp_BBG_ZALRORENTranCsh.PERM_RULEColumn)
            End Function
            
            ''' <summary>
            ''' Clears PERM_RULE to DBNull, after which the PERM_RULE getter raises
            ''' StrongTypingException until it is set again.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Sub SetPERM_RULENull()
                Me(Me.tablesp_BBG_ZALRORENTranCsh.PERM_RULEColumn) = Global.System.Convert.DBNull
            End Sub
            
        End Class
        
    End Class
    
End Namespace
