' Strongly typed column access for rows of two DataTables nested in the DsProGenBo DataSet: each
' String property reads or writes one cell through the base DataRow indexer, addressing it by a
' DataColumn object held on the row's typed-table field rather than by column name. A read
' converts the stored Object to String with CType; a DBNull cell makes that conversion throw
' InvalidCastException, which every getter rethrows as StrongTypingException naming the column and
' table. The IsXNull functions and SetXNull subs form the null side of the same contract: callers
' test IsXNull before reading a column that may be empty, and call SetXNull to clear one. In
' sp_RENNOTIA_DailyTransactionRow the constructor fills the typed-table field that its two
' properties dereference, so that assignment must stay before any accessor can run.
Option Strict Off
Option Explicit On

Imports System
Imports System.Data
Imports System.Diagnostics
Imports System.Xml.Serialization

Namespace RS_MelbeVel
    
    Partial Public Class DsProGenBo
        Inherits Global.System.Data.DataSet
        
        Partial Public Class sp_CYSATIX_DailyPositionRow
            Inherits Global.System.Data.DataRow
            
            ''' <summary>
            ''' BOOK_TYPE_3 opens a block of String accessors for the _3 and _4 column sets, in the
            ''' order TYPE, DATE, YIELD, PRICE, VALUE. Each has a matching IsXNull and SetXNull
            ''' further down, such as IsBOOK_TYPE_3Null and SetBOOK_TYPE_3Null. DebuggerNonUserCode
            ''' makes the debugger treat the accessor as non-user code, so stepping with Just My
            ''' Code skips into the caller.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Property BOOK_TYPE_3() As String
                Get
                    ' Trace for a read: Me(column) returns the cell as Object. A cell holding 'A'
                    ' comes back as 'A', while a cell holding DBNull.Value fails the CType with
                    ' InvalidCastException and falls into the Catch below.
                    Try 
                        Return CType(Me(Me.tablesp_CYSATIX_DailyPosition.BOOK_TYPE_3Column),String)
                    Catch e As Global.System.InvalidCastException
                        ' The original cast failure is passed as the inner exception, so the stack
                        ' of the DBNull read stays inspectable. The column and table names in the
                        ' message are literal text and are not read from the column object.
                        Throw New Global.System.Data.StrongTypingException("The value for column 'BOOK_TYPE_3' in table 'sp_CYSATIX_DailyPosition' is DBNull.", e)
                    End Try
                End Get
                Set
                    ' Writes pass through the DataRow indexer, which checks the value against the
                    ' column's DataType and constraints and raises the table's ColumnChanging and
                    ' ColumnChanged events. While the row is inside BeginEdit, the value is held
                    ' as the proposed version.
                    Me(Me.tablesp_CYSATIX_DailyPosition.BOOK_TYPE_3Column) = value
                End Set
            End Property
            
            ''' <summary>
            ''' BOOK_DATE_3 is exposed as String, so any parsing into a date, and the culture that
            ''' parsing uses, is the caller's job rather than this accessor's.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Property BOOK_DATE_3() As String
                Get
                    Try 
                        ' An empty BOOK_DATE_3 costs an exception here rather than returning
                        ' Nothing. A loop over many rows with sparse dates should therefore test
                        ' IsBOOK_DATE_3Null first instead of catching StrongTypingException per
                        ' row.
                        Return CType(Me(Me.tablesp_CYSATIX_DailyPosition.BOOK_DATE_3Column),String)
                    Catch e As Global.System.InvalidCastException
                        Throw New Global.System.Data.StrongTypingException("The value for column 'BOOK_DATE_3' in table 'sp_CYSATIX_DailyPosition' is DBNull.", e)
                    End Try
                End Get
                Set
                    ' Clearing the cell is done with SetBOOK_DATE_3Null, which writes DBNull
                    ' explicitly; this setter is for real values.
                    Me(Me.tablesp_CYSATIX_DailyPosition.BOOK_DATE_3Column) = value
                End Set
            End Property
            
            ''' <summary>
            ''' Yield comes back as text, so comparing two rows' BOOK_YIELD_3 as Strings orders
            ''' '10.5' before '9.2'. Numeric work needs a conversion first.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Property BOOK_YIELD_3() As String
                Get
                    Try 
                        ' Only InvalidCastException is caught. Reading a row whose RowState is
                        ' Deleted raises DeletedRowInaccessibleException from the indexer, and
                        ' that passes through this accessor untouched.
                        Return CType(Me(Me.tablesp_CYSATIX_DailyPosition.BOOK_YIELD_3Column),String)
                    Catch e As Global.System.InvalidCastException
                        Throw New Global.System.Data.StrongTypingException("The value for column 'BOOK_YIELD_3' in table 'sp_CYSATIX_DailyPosition' is DBNull.", e)
                    End Try
                End Get
                Set
                    ' Changing BOOK_YIELD_3 to a different value on an Unchanged row moves its
                    ' RowState to Modified, which is what GetChanges or a later DataAdapter update
                    ' uses to pick the row up.
                    Me(Me.tablesp_CYSATIX_DailyPosition.BOOK_YIELD_3Column) = value
                End Set
            End Property
            
            ''' <summary>
            ''' BOOK_PRICE_3 and BOOK_PRICE_4 are independent cells of the same row; writing one
            ''' leaves the other, and its null state, unchanged.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Property BOOK_PRICE_3() As String
                Get
                    Try 
                        ' The indexer with no DataRowVersion argument reads the Default version:
                        ' the proposed value while an edit is open, otherwise the current one.
                        Return CType(Me(Me.tablesp_CYSATIX_DailyPosition.BOOK_PRICE_3Column),String)
                    Catch e As Global.System.InvalidCastException
                        Throw New Global.System.Data.StrongTypingException("The value for column 'BOOK_PRICE_3' in table 'sp_CYSATIX_DailyPosition' is DBNull.", e)
                    End Try
                End Get
                Set
                    ' If the column's DataType is not String, the indexer tries to convert the
                    ' text. Text it cannot convert is rejected with ArgumentException, and the old
                    ' BOOK_PRICE_3 stays in place.
                    Me(Me.tablesp_CYSATIX_DailyPosition.BOOK_PRICE_3Column) = value
                End Set
            End Property
            
            ''' <summary>
            ''' BOOK_VALUE_3 closes the _3 set. The _4 set that follows repeats the same five
            ''' columns in the same order: TYPE, DATE, YIELD, PRICE, VALUE.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Property BOOK_VALUE_3() As String
                Get
                    Try 
                        Return CType(Me(Me.tablesp_CYSATIX_DailyPosition.BOOK_VALUE_3Column),String)
                    Catch e As Global.System.InvalidCastException
                        Throw New Global.System.Data.StrongTypingException("The value for column 'BOOK_VALUE_3' in table 'sp_CYSATIX_DailyPosition' is DBNull.", e)
                    End Try
                End Get
                Set
                    Me(Me.tablesp_CYSATIX_DailyPosition.BOOK_VALUE_3Column) = value
                End Set
            End Property
            
            ''' <summary>
            ''' The _4 accessors reach their columns through the same tablesp_CYSATIX_DailyPosition
            ''' field as the _3 ones, so that field must already reference the row's typed table
            ''' before any of them is used.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Property BOOK_TYPE_4() As String
                Get
                    Try 
                        Return CType(Me(Me.tablesp_CYSATIX_DailyPosition.BOOK_TYPE_4Column),String)
                    Catch e As Global.System.InvalidCastException
                        Throw New Global.System.Data.StrongTypingException("The value for column 'BOOK_TYPE_4' in table 'sp_CYSATIX_DailyPosition' is DBNull.", e)
                    End Try
                End Get
                Set
                    Me(Me.tablesp_CYSATIX_DailyPosition.BOOK_TYPE_4Column) = value
                End Set
            End Property
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Property BOOK_DATE_4() As String
                Get
                    Try 
                        ' BOOK_DATE_4 goes through the same CType conversion. A non-text value
                        ' stored in the cell is turned to text by the Visual Basic runtime
                        ' conversion, not by a format chosen here.
                        Return CType(Me(Me.tablesp_CYSATIX_DailyPosition.BOOK_DATE_4Column),String)
                    Catch e As Global.System.InvalidCastException
                        Throw New Global.System.Data.StrongTypingException("The value for column 'BOOK_DATE_4' in table 'sp_CYSATIX_DailyPosition' is DBNull.", e)
                    End Try
                End Get
                Set
                    Me(Me.tablesp_CYSATIX_DailyPosition.BOOK_DATE_4Column) = value
                End Set
            End Property
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Property BOOK_YIELD_4() As String
                Get
                    Try 
                        ' A BOOK_YIELD_4 of DBNull and a BOOK_YIELD_4 of '0' are different
                        ' outcomes: the first throws here, while the second returns '0' and
                        ' IsBOOK_YIELD_4Null reports False.
                        Return CType(Me(Me.tablesp_CYSATIX_DailyPosition.BOOK_YIELD_4Column),String)
                    Catch e As Global.System.InvalidCastException
                        Throw New Global.System.Data.StrongTypingException("The value for column 'BOOK_YIELD_4' in table 'sp_CYSATIX_DailyPosition' is DBNull.", e)
                    End Try
                End Get
                Set
                    Me(Me.tablesp_CYSATIX_DailyPosition.BOOK_YIELD_4Column) = value
                End Set
            End Property
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Property BOOK_PRICE_4() As String
                Get
                    Try 
                        Return CType(Me(Me.tablesp_CYSATIX_DailyPosition.BOOK_PRICE_4Column),String)
                    Catch e As Global.System.InvalidCastException
                        Throw New Global.System.Data.StrongTypingException("The value for column 'BOOK_PRICE_4' in table 'sp_CYSATIX_DailyPosition' is DBNull.", e)
                    End Try
                End Get
                Set
                    Me(Me.tablesp_CYSATIX_DailyPosition.BOOK_PRICE_4Column) = value
                End Set
            End Property
            
            ''' <summary>
            ''' BOOK_VALUE_4 is the last getter in this class. After it come IsXNull and SetXNull
            ''' pairs covering ISIN through BOOK_VALUE_4.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Property BOOK_VALUE_4() As String
                Get
                    Try 
                        Return CType(Me(Me.tablesp_CYSATIX_DailyPosition.BOOK_VALUE_4Column),String)
                    Catch e As Global.System.InvalidCastException
                        Throw New Global.System.Data.StrongTypingException("The value for column 'BOOK_VALUE_4' in table 'sp_CYSATIX_DailyPosition' is DBNull.", e)
                    End Try
                End Get
                Set
                    Me(Me.tablesp_CYSATIX_DailyPosition.BOOK_VALUE_4Column) = value
                End Set
            End Property
            
            ''' <summary>
            ''' Returns True when the ISIN cell holds DBNull. ISIN, POS_DATE, SEDOL, PORTFOLIO,
            ''' BOOK_FX_RATE, CUSIP, CLIENT_ID and the BOOK_* columns each get one such test and one
            ''' clearing sub below.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Function IsISINNull() As Boolean
                ' IsNull is given the DataColumn object, not the name, so no lookup by name
                ' happens per call. A DBNull cell answers True without raising any exception,
                ' unlike the typed getters.
                Return Me.IsNull(Me.tablesp_CYSATIX_DailyPosition.ISINColumn)
            End Function
            
            ''' <summary>
            ''' Stores DBNull in ISIN, after which IsISINNull returns True. If the column has
            ''' AllowDBNull set to False, the DataRow refuses the write with NoNullAllowedException.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Sub SetISINNull()
                Me(Me.tablesp_CYSATIX_DailyPosition.ISINColumn) = Global.System.Convert.DBNull
            End Sub
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Function IsPOS_DATENull() As Boolean
                Return Me.IsNull(Me.tablesp_CYSATIX_DailyPosition.POS_DATEColumn)
            End Function
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Sub SetPOS_DATENull()
                ' Convert.DBNull is the same object as DBNull.Value, so IsPOS_DATENull sees this
                ' write as null.
                Me(Me.tablesp_CYSATIX_DailyPosition.POS_DATEColumn) = Global.System.Convert.DBNull
            End Sub
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Function IsSEDOLNull() As Boolean
                Return Me.IsNull(Me.tablesp_CYSATIX_DailyPosition.SEDOLColumn)
            End Function
            
            ''' <summary>
            ''' Clearing a non-null cell on an Unchanged row marks the row Modified, so calling
            ''' SetSEDOLNull alone is enough for the row to appear in GetChanges.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Sub SetSEDOLNull()
                Me(Me.tablesp_CYSATIX_DailyPosition.SEDOLColumn) = Global.System.Convert.DBNull
            End Sub
            
            ''' <summary>
            ''' Rows without a portfolio can be skipped with this test rather than by trapping the
            ''' exception from a read.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Function IsPORTFOLIONull() As Boolean
                Return Me.IsNull(Me.tablesp_CYSATIX_DailyPosition.PORTFOLIOColumn)
            End Function
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Sub SetPORTFOLIONull()
                Me(Me.tablesp_CYSATIX_DailyPosition.PORTFOLIOColumn) = Global.System.Convert.DBNull
            End Sub
            
            ''' <summary>
            ''' Distinguishes a missing rate from a real one: a stored rate of 0 returns False here,
            ''' and only DBNull returns True.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Function IsBOOK_FX_RATENull() As Boolean
                Return Me.IsNull(Me.tablesp_CYSATIX_DailyPosition.BOOK_FX_RATEColumn)
            End Function
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Sub SetBOOK_FX_RATENull()
                Me(Me.tablesp_CYSATIX_DailyPosition.BOOK_FX_RATEColumn) = Global.System.Convert.DBNull
            End Sub
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Function IsCUSIPNull() As Boolean
                Return Me.IsNull(Me.tablesp_CYSATIX_DailyPosition.CUSIPColumn)
            End Function
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Sub SetCUSIPNull()
                Me(Me.tablesp_CYSATIX_DailyPosition.CUSIPColumn) = Global.System.Convert.DBNull
            End Sub
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Function IsCLIENT_IDNull() As Boolean
                Return Me.IsNull(Me.tablesp_CYSATIX_DailyPosition.CLIENT_IDColumn)
            End Function
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Sub SetCLIENT_IDNull()
                ' Inside a BeginEdit block this DBNull is only proposed. CancelEdit restores the
                ' previous CLIENT_ID, and EndEdit commits the null.
                Me(Me.tablesp_CYSATIX_DailyPosition.CLIENT_IDColumn) = Global.System.Convert.DBNull
            End Sub
            
            ''' <summary>
            ''' BOOK_DATE here is the unsuffixed column. BOOK_DATE_2, BOOK_DATE_3 and BOOK_DATE_4
            ''' are separate cells with their own tests, so a True from one says nothing about the
            ''' others.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Function IsBOOK_DATENull() As Boolean
                Return Me.IsNull(Me.tablesp_CYSATIX_DailyPosition.BOOK_DATEColumn)
            End Function
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Sub SetBOOK_DATENull()
                Me(Me.tablesp_CYSATIX_DailyPosition.BOOK_DATEColumn) = Global.System.Convert.DBNull
            End Sub
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Function IsBOOK_PRICENull() As Boolean
                Return Me.IsNull(Me.tablesp_CYSATIX_DailyPosition.BOOK_PRICEColumn)
            End Function
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Sub SetBOOK_PRICENull()
                Me(Me.tablesp_CYSATIX_DailyPosition.BOOK_PRICEColumn) = Global.System.Convert.DBNull
            End Sub
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Function IsBOOK_YIELDNull() As Boolean
                Return Me.IsNull(Me.tablesp_CYSATIX_DailyPosition.BOOK_YIELDColumn)
            End Function
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Sub SetBOOK_YIELDNull()
                Me(Me.tablesp_CYSATIX_DailyPosition.BOOK_YIELDColumn) = Global.System.Convert.DBNull
            End Sub
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Function IsBOOK_TYPENull() As Boolean
                Return Me.IsNull(Me.tablesp_CYSATIX_DailyPosition.BOOK_TYPEColumn)
            End Function
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Sub SetBOOK_TYPENull()
                Me(Me.tablesp_CYSATIX_DailyPosition.BOOK_TYPEColumn) = Global.System.Convert.DBNull
            End Sub
            
            ''' <summary>
            ''' The _2 set has null tests and clearing subs in the same column order as the _3 and
            ''' _4 sets that follow.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Function IsBOOK_TYPE_2Null() As Boolean
                Return Me.IsNull(Me.tablesp_CYSATIX_DailyPosition.BOOK_TYPE_2Column)
            End Function
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Sub SetBOOK_TYPE_2Null()
                Me(Me.tablesp_CYSATIX_DailyPosition.BOOK_TYPE_2Column) = Global.System.Convert.DBNull
            End Sub
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Function IsBOOK_DATE_2Null() As Boolean
                Return Me.IsNull(Me.tablesp_CYSATIX_DailyPosition.BOOK_DATE_2Column)
            End Function
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Sub SetBOOK_DATE_2Null()
                ' Clearing BOOK_DATE_2 leaves BOOK_DATE and the other dated slots untouched; each
                ' clearing sub writes exactly one cell.
                Me(Me.tablesp_CYSATIX_DailyPosition.BOOK_DATE_2Column) = Global.System.Convert.DBNull
            End Sub
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Function IsBOOK_YIELD_2Null() As Boolean
                Return Me.IsNull(Me.tablesp_CYSATIX_DailyPosition.BOOK_YIELD_2Column)
            End Function
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Sub SetBOOK_YIELD_2Null()
                Me(Me.tablesp_CYSATIX_DailyPosition.BOOK_YIELD_2Column) = Global.System.Convert.DBNull
            End Sub
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Function IsBOOK_PRICE_2Null() As Boolean
                Return Me.IsNull(Me.tablesp_CYSATIX_DailyPosition.BOOK_PRICE_2Column)
            End Function
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Sub SetBOOK_PRICE_2Null()
                Me(Me.tablesp_CYSATIX_DailyPosition.BOOK_PRICE_2Column) = Global.System.Convert.DBNull
            End Sub
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Function IsBOOK_VALUE_2Null() As Boolean
                Return Me.IsNull(Me.tablesp_CYSATIX_DailyPosition.BOOK_VALUE_2Column)
            End Function
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Sub SetBOOK_VALUE_2Null()
                Me(Me.tablesp_CYSATIX_DailyPosition.BOOK_VALUE_2Column) = Global.System.Convert.DBNull
            End Sub
            
            ''' <summary>
            ''' Companion to the BOOK_TYPE_3 property. For example, If Not row.IsBOOK_TYPE_3Null()
            ''' Then t = row.BOOK_TYPE_3 reads the value only when it exists, so the
            ''' StrongTypingException path is never reached.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Function IsBOOK_TYPE_3Null() As Boolean
                Return Me.IsNull(Me.tablesp_CYSATIX_DailyPosition.BOOK_TYPE_3Column)
            End Function
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Sub SetBOOK_TYPE_3Null()
                ' After this write, BOOK_TYPE_3 throws on read until its setter assigns a value
                ' again.
                Me(Me.tablesp_CYSATIX_DailyPosition.BOOK_TYPE_3Column) = Global.System.Convert.DBNull
            End Sub
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Function IsBOOK_DATE_3Null() As Boolean
                Return Me.IsNull(Me.tablesp_CYSATIX_DailyPosition.BOOK_DATE_3Column)
            End Function
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Sub SetBOOK_DATE_3Null()
                Me(Me.tablesp_CYSATIX_DailyPosition.BOOK_DATE_3Column) = Global.System.Convert.DBNull
            End Sub
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Function IsBOOK_YIELD_3Null() As Boolean
                ' Reads the Default version, as the getter does, so during an open edit a proposed
                ' DBNull already counts as null.
                Return Me.IsNull(Me.tablesp_CYSATIX_DailyPosition.BOOK_YIELD_3Column)
            End Function
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Sub SetBOOK_YIELD_3Null()
                Me(Me.tablesp_CYSATIX_DailyPosition.BOOK_YIELD_3Column) = Global.System.Convert.DBNull
            End Sub
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Function IsBOOK_PRICE_3Null() As Boolean
                Return Me.IsNull(Me.tablesp_CYSATIX_DailyPosition.BOOK_PRICE_3Column)
            End Function
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Sub SetBOOK_PRICE_3Null()
                ' After this call, reading BOOK_PRICE_3 throws StrongTypingException and
                ' IsBOOK_PRICE_3Null returns True. RejectChanges on the row brings back the
                ' previous price if that price had been accepted before.
                Me(Me.tablesp_CYSATIX_DailyPosition.BOOK_PRICE_3Column) = Global.System.Convert.DBNull
            End Sub
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Function IsBOOK_VALUE_3Null() As Boolean
                Return Me.IsNull(Me.tablesp_CYSATIX_DailyPosition.BOOK_VALUE_3Column)
            End Function
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Sub SetBOOK_VALUE_3Null()
                Me(Me.tablesp_CYSATIX_DailyPosition.BOOK_VALUE_3Column) = Global.System.Convert.DBNull
            End Sub
            
            ''' <summary>
            ''' Start of the _4 null tests, in the same column order as the _4 properties above:
            ''' TYPE, DATE, YIELD, PRICE, VALUE.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Function IsBOOK_TYPE_4Null() As Boolean
                Return Me.IsNull(Me.tablesp_CYSATIX_DailyPosition.BOOK_TYPE_4Column)
            End Function
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Sub SetBOOK_TYPE_4Null()
                Me(Me.tablesp_CYSATIX_DailyPosition.BOOK_TYPE_4Column) = Global.System.Convert.DBNull
            End Sub
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Function IsBOOK_DATE_4Null() As Boolean
                Return Me.IsNull(Me.tablesp_CYSATIX_DailyPosition.BOOK_DATE_4Column)
            End Function
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Sub SetBOOK_DATE_4Null()
                ' On a row whose RowState is Deleted, the indexer throws
                ' DeletedRowInaccessibleException, so this clear, like the other writes in this
                ' class, needs a row that has not been deleted.
                Me(Me.tablesp_CYSATIX_DailyPosition.BOOK_DATE_4Column) = Global.System.Convert.DBNull
            End Sub
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Function IsBOOK_YIELD_4Null() As Boolean
                Return Me.IsNull(Me.tablesp_CYSATIX_DailyPosition.BOOK_YIELD_4Column)
            End Function
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Sub SetBOOK_YIELD_4Null()
                Me(Me.tablesp_CYSATIX_DailyPosition.BOOK_YIELD_4Column) = Global.System.Convert.DBNull
            End Sub
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Function IsBOOK_PRICE_4Null() As Boolean
                Return Me.IsNull(Me.tablesp_CYSATIX_DailyPosition.BOOK_PRICE_4Column)
            End Function
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Sub SetBOOK_PRICE_4Null()
                Me(Me.tablesp_CYSATIX_DailyPosition.BOOK_PRICE_4Column) = Global.System.Convert.DBNull
            End Sub
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Function IsBOOK_VALUE_4Null() As Boolean
                Return Me.IsNull(Me.tablesp_CYSATIX_DailyPosition.BOOK_VALUE_4Column)
            End Function
            
            ''' <summary>
            ''' Last clearing sub of this row class. ColumnChanging and ColumnChanged fire for it
            ''' exactly as they do for an ordinary value assignment.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Sub SetBOOK_VALUE_4Null()
                Me(Me.tablesp_CYSATIX_DailyPosition.BOOK_VALUE_4Column) = Global.System.Convert.DBNull
            End Sub
        End Class
        
        '''<summary>
        '''Represents strongly named DataRow class.
        '''</summary>
        Partial Public Class sp_RENNOTIA_DailyTransactionRow
            Inherits Global.System.Data.DataRow
            
            ''' <summary>
            ''' Friend access and the DataRowBuilder parameter confine construction to this assembly
            ''' and to the DataTable's row-creation path, such as NewRow. DataRowBuilder has no
            ''' public constructor, so outside code cannot call this directly.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
                ' The base constructor binds the row to its table and must run first; Me.Table has
                ' no value for the line below until it has.
                MyBase.New(rb)
                ' Caches the typed table once, so Type and _Custody_A_C can reach TypeColumn and
                ' _Custody_A_CColumn directly. If the builder's table is not an
                ' sp_RENNOTIA_DailyTransactionDataTable, the cast throws InvalidCastException and
                ' the row is never handed out.
                Me.tablesp_RENNOTIA_DailyTransaction = CType(Me.Table,sp_RENNOTIA_DailyTransactionDataTable)
            End Sub
            
            ''' <summary>
            ''' Reads the transaction row's Type column as String. Like the position-row getters, a
            ''' DBNull Type reaches the caller as StrongTypingException rather than as Nothing.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Property Type() As String
                Get
                    Try 
                        Return CType(Me(Me.tablesp_RENNOTIA_DailyTransaction.TypeColumn),String)
                    Catch e As Global.System.InvalidCastException
                        Throw New Global.System.Data.StrongTypingException("The value for column 'Type' in table 'sp_RENNOTIA_DailyTransaction' is DBNull.", e)
                    End Try
                End Get
                Set
                    ' Both setters of this class write through the table field cached in the
                    ' constructor, so they work as soon as the row exists, even before it is added
                    ' to the table's Rows.
                    Me(Me.tablesp_RENNOTIA_DailyTransaction.TypeColumn) = value
                End Set
            End Property
            
            ''' <summary>
            ''' The message below names the column 'Custody A/C', while the property and its column
            ''' field use the identifier _Custody_A_C. Code that looks the column up by name must
            ''' use the former.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Property _Custody_A_C() As String
                Get
                    Try 
                        ' CType uses the runtime conversion, so a boxed number stored in this cell
                        ' comes back as its text, while DBNull fails and lands in the Catch.
                        Return CType(Me(Me.tablesp_RENNOTIA_DailyTransaction._Custody_A_CColumn),String)
                    Catch e As Global.System.InvalidCastException
                        Throw New Global.System.Data.StrongTypingException("The value for column 'Custody A/C' in table 'sp_RENNOTIA_DailyTransaction' is DBNull.", e)
                    End Try
                End Get
                Set
                    ' Assignment updates the cell named 'Custody A/C'. The value is stored as
                    ' given, subject only to the DataRow's own column checks.
                    Me(Me.tablesp_RENNOTIA_DailyTransaction._Custody_A_CColumn) = value
                End Set
            End Property
            
        End Class
        
    End Class
    
End Namespace
