' Gives typed, column-by-column access to rows of two tables held in the DsProGenBo DataSet, so
' callers read and write cells as String, Decimal or Integer instead of raw Object. Every accessor
' goes through the table reference the row keeps and indexes the underlying DataRow by that
' table's DataColumn objects, so a row works only while it belongs to the matching table type.
' Reads cast the stored Object to the property type, and most of them turn the cast failure caused
' by DBNull into a StrongTypingException. The IsXNull and SetXNull pairs test and write DBNull
' directly and are the way to check a nullable cell before calling its getter.
Option Strict Off
Option Explicit On

Namespace RS_OmgeoAdapter
Partial Public Class DsProGenBo
    Inherits Global.System.Data.DataSet
    
    Partial Public Class sp_CYSATIX_DailyPositionRow
        Inherits Global.System.Data.DataRow
        
        ''' <summary>
        ''' Outside code cannot call this Friend constructor with New; it takes the DataRowBuilder
        ''' that DataTable supplies when it creates a row. Every property and null helper below
        ''' reads the table field assigned here, so none of them can run before this constructor has
        ''' finished. The DebuggerNonUserCode attribute on this and the other members makes a
        ''' debugger with Just My Code enabled step over them.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            ' This must follow MyBase.New, because the base constructor is what attaches the row
            ' to its table. The cast requires that table to be an sp_CYSATIX_DailyPositionDataTable; a
            ' row built for any other table fails here with InvalidCastException.
            Me.tablesp_CYSATIX_DailyPosition = CType(Me.Table,sp_CYSATIX_DailyPositionDataTable)
        End Sub
        
        ''' <summary>
        ''' Both accessors index the row by the DataColumn object held by the table rather than by
        ''' column name, so no name lookup happens on each access. Assigning through the DataRow
        ''' indexer converts the value to the column's data type and raises the table's
        ''' column-change events. For an attached row it also marks the row Modified until
        ''' AcceptChanges or RejectChanges is called.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property ISIN() As String
            Get
                ' The Try covers only the cast. With Option Strict Off, CType from a boxed
                ' DBNull.Value to String throws InvalidCastException, and this block maps that
                ' failure to a clearer error.
                Try 
                    ' Me(column) returns Object, and CType converts it at run time. The check
                    ' against the property type therefore happens only when the getter runs.
                    Return CType(Me(Me.tablesp_CYSATIX_DailyPosition.ISINColumn),String)
                Catch e As Global.System.InvalidCastException
                    ' Example: if the ISIN cell holds DBNull, for instance after SetISINNull, the
                    ' read fails here. The caller gets a StrongTypingException that names the
                    ' column and table, with the original InvalidCastException kept as
                    ' InnerException. Calling IsISINNull first avoids this path.
                    Throw New Global.System.Data.StrongTypingException("The value for column 'ISIN' in table 'sp_CYSATIX_DailyPosition' is DBNull.", e)
                End Try
            End Get
            Set
                ' The value goes straight into the cell. A value that does not fit the column's
                ' type or constraints is rejected by the DataRow indexer with an exception, not by
                ' any check in this setter.
                Me(Me.tablesp_CYSATIX_DailyPosition.ISINColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property POS_CUR_PAR() As Decimal
            Get
                ' Unlike the String properties, this getter has no Try block, so a DBNull cell
                ' raises a plain InvalidCastException from CType rather than a
                ' StrongTypingException. Example: a cell holding 1250.50 returns 1250.50, while a
                ' cell holding DBNull.Value throws before any value is returned.
                Return CType(Me(Me.tablesp_CYSATIX_DailyPosition.POS_CUR_PARColumn),Decimal)
            End Get
            Set
                ' Because the property type is Decimal, this setter cannot store DBNull. A caller
                ' that needs an empty cell must write Convert.DBNull through the base DataRow
                ' indexer instead.
                Me(Me.tablesp_CYSATIX_DailyPosition.POS_CUR_PARColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property POS_DATE() As String
            Get
                Try 
                    ' The date is exposed as String, not Date, so the text in the column comes
                    ' back unparsed. Any date arithmetic or comparison needs parsing by the
                    ' caller, and string order matches date order only for fixed-width, year-first
                    ' text.
                    Return CType(Me(Me.tablesp_CYSATIX_DailyPosition.POS_DATEColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'POS_DATE' in table 'sp_CYSATIX_DailyPosition' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablesp_CYSATIX_DailyPosition.POS_DATEColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property POS_FACE() As Decimal
            Get
                ' This getter uses the same unguarded cast as POS_CUR_PAR, so an empty cell
                ' surfaces as InvalidCastException. Code that catches only StrongTypingException
                ' around these reads will not catch it.
                Return CType(Me(Me.tablesp_CYSATIX_DailyPosition.POS_FACEColumn),Decimal)
            End Get
            Set
                ' Storing 0 here is different from leaving the cell DBNull: a 0 reads back as 0,
                ' while DBNull makes the getter above throw.
                Me(Me.tablesp_CYSATIX_DailyPosition.POS_FACEColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property SEDOL() As String
            Get
                Try 
                    Return CType(Me(Me.tablesp_CYSATIX_DailyPosition.SEDOLColumn),String)
                Catch e As Global.System.InvalidCastException
                    ' The Catch turns a DBNull read into a StrongTypingException. For a String
                    ' column, only DBNull normally reaches this branch, because VB's CType turns
                    ' ordinary stored values into their text.
                    Throw New Global.System.Data.StrongTypingException("The value for column 'SEDOL' in table 'sp_CYSATIX_DailyPosition' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablesp_CYSATIX_DailyPosition.SEDOLColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property PORTFOLIO() As String
            Get
                Try 
                    ' The message always says DBNull, but any InvalidCastException from the cast
                    ' lands in this Catch. A non-null stored object that CType cannot convert to
                    ' String would therefore get the same DBNull message.
                    Return CType(Me(Me.tablesp_CYSATIX_DailyPosition.PORTFOLIOColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'PORTFOLIO' in table 'sp_CYSATIX_DailyPosition' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablesp_CYSATIX_DailyPosition.PORTFOLIOColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property BOOK_FX_RATE() As Integer
            Get
                Try 
                    ' The value is returned as an Integer, so a fractional rate cannot round-trip
                    ' through this property. If the cell held some other numeric type, CType would
                    ' convert it with Visual Basic's round-half-to-even rule, turning a boxed 1.5
                    ' into 2 and a boxed 2.5 into 2 as well.
                    Return CType(Me(Me.tablesp_CYSATIX_DailyPosition.BOOK_FX_RATEColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    ' Here the Try also guards a numeric read. CType from DBNull to Integer throws
                    ' InvalidCastException just as the String conversions do, so an empty
                    ' BOOK_FX_RATE reports StrongTypingException, unlike POS_CUR_PAR or POS_FACE.
                    Throw New Global.System.Data.StrongTypingException("The value for column 'BOOK_FX_RATE' in table 'sp_CYSATIX_DailyPosition' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablesp_CYSATIX_DailyPosition.BOOK_FX_RATEColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property CUSIP() As String
            Get
                Try 
                    Return CType(Me(Me.tablesp_CYSATIX_DailyPosition.CUSIPColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'CUSIP' in table 'sp_CYSATIX_DailyPosition' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablesp_CYSATIX_DailyPosition.CUSIPColumn) = value
            End Set
        End Property
        
        ''' <summary>
        ''' This identifier, along with ISIN, SEDOL and CUSIP, is a separate column with its own
        ''' null state. A row can hold any combination of them, and nothing in this class checks
        ''' that at least one is present before a read.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property CLIENT_ID() As String
            Get
                Try 
                    Return CType(Me(Me.tablesp_CYSATIX_DailyPosition.CLIENT_IDColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'CLIENT_ID' in table 'sp_CYSATIX_DailyPosition' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablesp_CYSATIX_DailyPosition.CLIENT_IDColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property BOOK_DATE() As String
            Get
                Try 
                    ' BOOK_DATE is text like POS_DATE, and each is read independently. Comparing
                    ' the two needs both parsed the same way by the caller.
                    Return CType(Me(Me.tablesp_CYSATIX_DailyPosition.BOOK_DATEColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'BOOK_DATE' in table 'sp_CYSATIX_DailyPosition' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablesp_CYSATIX_DailyPosition.BOOK_DATEColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property BOOK_PRICE() As Decimal
            Get
                Try 
                    ' BOOK_PRICE is the only BOOK_PRICE column typed Decimal; BOOK_PRICE_2 to
                    ' BOOK_PRICE_4 are String, so code that handles the numbered groups like the
                    ' first must parse them. Unlike POS_FACE, this Decimal read is guarded, so
                    ' DBNull here gives a StrongTypingException.
                    Return CType(Me(Me.tablesp_CYSATIX_DailyPosition.BOOK_PRICEColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'BOOK_PRICE' in table 'sp_CYSATIX_DailyPosition' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablesp_CYSATIX_DailyPosition.BOOK_PRICEColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property BOOK_YIELD() As String
            Get
                Try 
                    ' The yield is kept as text, so no numeric range or format is enforced by this
                    ' row. Whatever string the column holds, including an empty string, is
                    ' returned as it is.
                    Return CType(Me(Me.tablesp_CYSATIX_DailyPosition.BOOK_YIELDColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'BOOK_YIELD' in table 'sp_CYSATIX_DailyPosition' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablesp_CYSATIX_DailyPosition.BOOK_YIELDColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property BOOK_TYPE() As String
            Get
                Try 
                    Return CType(Me(Me.tablesp_CYSATIX_DailyPosition.BOOK_TYPEColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'BOOK_TYPE' in table 'sp_CYSATIX_DailyPosition' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablesp_CYSATIX_DailyPosition.BOOK_TYPEColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property BOOK_VALUE() As Decimal
            Get
                ' This getter is unguarded like POS_CUR_PAR and POS_FACE. BOOK_VALUE_2 to
                ' BOOK_VALUE_4 are Strings with guarded getters, so the first value and the
                ' numbered ones fail differently on empty cells: InvalidCastException here,
                ' StrongTypingException there.
                Return CType(Me(Me.tablesp_CYSATIX_DailyPosition.BOOK_VALUEColumn),Decimal)
            End Get
            Set
                Me(Me.tablesp_CYSATIX_DailyPosition.BOOK_VALUEColumn) = value
            End Set
        End Property
        
        ''' <summary>
        ''' The _2, _3 and _4 groups repeat TYPE, DATE, YIELD, PRICE and VALUE as separate String
        ''' columns, each with its own null state. Nothing in the row ties the members of a group
        ''' together, so a group can be partly filled and a caller reading it should test each
        ''' column.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property BOOK_TYPE_2() As String
            Get
                Try 
                    Return CType(Me(Me.tablesp_CYSATIX_DailyPosition.BOOK_TYPE_2Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'BOOK_TYPE_2' in table 'sp_CYSATIX_DailyPosition' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablesp_CYSATIX_DailyPosition.BOOK_TYPE_2Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property BOOK_DATE_2() As String
            Get
                Try 
                    Return CType(Me(Me.tablesp_CYSATIX_DailyPosition.BOOK_DATE_2Column),String)
                Catch e As Global.System.InvalidCastException
                    ' The empty string appended here adds nothing, so the message has the same
                    ' form as for the other columns.
                    Throw New Global.System.Data.StrongTypingException("The value for column 'BOOK_DATE_2' in table 'sp_CYSATIX_DailyPosition' is DBNull."& _ 
                            "", e)
                End Try
            End Get
            Set
                Me(Me.tablesp_CYSATIX_DailyPosition.BOOK_DATE_2Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property BOOK_YIELD_2() As String
            Get
                Try 
                    Return CType(Me(Me.tablesp_CYSATIX_DailyPosition.BOOK_YIELD_2Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'BOOK_YIELD_2' in table 'sp_CYSATIX_DailyPosition' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablesp_CYSATIX_DailyPosition.BOOK_YIELD_2Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property BOOK_PRICE_2() As String
            Get
                Try 
                    ' Example: a cell holding the text 101.25 comes back as that text. Turning it
                    ' into a number with Decimal.Parse depends on the current culture's decimal
                    ' separator unless an invariant culture is passed.
                    Return CType(Me(Me.tablesp_CYSATIX_DailyPosition.BOOK_PRICE_2Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'BOOK_PRICE_2' in table 'sp_CYSATIX_DailyPosition' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablesp_CYSATIX_DailyPosition.BOOK_PRICE_2Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property BOOK_VALUE_2() As String
            Get
                Try 
                    Return CType(Me(Me.tablesp_CYSATIX_DailyPosition.BOOK_VALUE_2Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'BOOK_VALUE_2' in table 'sp_CYSATIX_DailyPosition' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablesp_CYSATIX_DailyPosition.BOOK_VALUE_2Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property BOOK_TYPE_3() As String
            Get
                Try 
                    ' The third group behaves the same as the second: every getter is a guarded
                    ' String cast, and every setter writes the value through the DataRow indexer
                    ' unchanged.
                    Return CType(Me(Me.tablesp_CYSATIX_DailyPosition.BOOK_TYPE_3Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'BOOK_TYPE_3' in table 'sp_CYSATIX_DailyPosition' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablesp_CYSATIX_DailyPosition.BOOK_TYPE_3Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property BOOK_DATE_3() As String
            Get
                Try 
                    Return CType(Me(Me.tablesp_CYSATIX_DailyPosition.BOOK_DATE_3Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'BOOK_DATE_3' in table 'sp_CYSATIX_DailyPosition' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablesp_CYSATIX_DailyPosition.BOOK_DATE_3Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property BOOK_YIELD_3() As String
            Get
                Try 
                    Return CType(Me(Me.tablesp_CYSATIX_DailyPosition.BOOK_YIELD_3Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'BOOK_YIELD_3' in table 'sp_CYSATIX_DailyPosition' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablesp_CYSATIX_DailyPosition.BOOK_YIELD_3Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property BOOK_PRICE_3() As String
            Get
                Try 
                    Return CType(Me(Me.tablesp_CYSATIX_DailyPosition.BOOK_PRICE_3Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'BOOK_PRICE_3' in table 'sp_CYSATIX_DailyPosition' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablesp_CYSATIX_DailyPosition.BOOK_PRICE_3Column) = value
            End Set
        End Property
        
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
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property BOOK_TYPE_4() As String
            Get
                Try 
                    ' The fourth group repeats the same five String columns with the same DBNull
                    ' handling, so any change to how one group is read should be mirrored in the
                    ' others.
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
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function IsISINNull() As Boolean
            ' DataRow.IsNull returns True when the cell holds DBNull.Value, which is exactly the
            ' case where the ISIN getter throws. A False result means that getter's DBNull branch
            ' cannot be reached.
            Return Me.IsNull(Me.tablesp_CYSATIX_DailyPosition.ISINColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub SetISINNull()
            ' Convert.DBNull is the same object as DBNull.Value. Writing it goes through the
            ' normal indexer with the same change tracking and events as any set, and if the
            ' column disallows DBNull the DataRow throws NoNullAllowedException instead.
            Me(Me.tablesp_CYSATIX_DailyPosition.ISINColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function IsPOS_DATENull() As Boolean
            ' Testing before reading matters here because POS_DATE's getter throws on DBNull. An
            ' empty string, by contrast, is a real value and returns False.
            Return Me.IsNull(Me.tablesp_CYSATIX_DailyPosition.POS_DATEColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub SetPOS_DATENull()
            ' After this call, IsPOS_DATENull returns True and the POS_DATE getter throws
            ' StrongTypingException until a new value is assigned.
            Me(Me.tablesp_CYSATIX_DailyPosition.POS_DATEColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function IsSEDOLNull() As Boolean
            ' This checks only the SEDOL cell; ISIN and CUSIP can be empty or filled independently
            ' of it.
            Return Me.IsNull(Me.tablesp_CYSATIX_DailyPosition.SEDOLColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub SetSEDOLNull()
            Me(Me.tablesp_CYSATIX_DailyPosition.SEDOLColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function IsPORTFOLIONull() As Boolean
            ' After this returns False, the PORTFOLIO getter can be called without hitting its
            ' DBNull branch.
            Return Me.IsNull(Me.tablesp_CYSATIX_DailyPosition.PORTFOLIOColumn)
        End Function
        
    End Class
    
    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    Partial Public Class sp_BBG_ZALRORENTranCshRow
        Inherits Global.System.Data.DataRow
        
        ''' <summary>
        ''' Rows of sp_BBG_ZALRORENTranCsh follow the same pattern through their own table field,
        ''' tablesp_BBG_ZALRORENTranCsh. That field must refer to the owning table before any of
        ''' these helpers is called, or the column lookup has nothing to read from.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub SetSideNull()
            Me(Me.tablesp_BBG_ZALRORENTranCsh.SideColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function IsAccountNull() As Boolean
            ' Like the helpers above, this reads the cell through DataRow.IsNull by column object,
            ' so it reports DBNull only and treats an empty string as a value.
            Return Me.IsNull(Me.tablesp_BBG_ZALRORENTranCsh.AccountColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub SetAccountNull()
            Me(Me.tablesp_BBG_ZALRORENTranCsh.AccountColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function IsBrokerNull() As Boolean
            ' Checking before reading keeps a Broker read away from the DBNull case; each column
            ' here has its own test.
            Return Me.IsNull(Me.tablesp_BBG_ZALRORENTranCsh.BrokerColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub SetBrokerNull()
            Me(Me.tablesp_BBG_ZALRORENTranCsh.BrokerColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function IsPriceNull() As Boolean
            ' Marking Price as DBNull is different from setting it to zero. IsPriceNull returns
            ' True only in the first case, so a price of 0 reads back as a real value.
            Return Me.IsNull(Me.tablesp_BBG_ZALRORENTranCsh.PriceColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub SetPriceNull()
            Me(Me.tablesp_BBG_ZALRORENTranCsh.PriceColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function IsTrade_FlatNull() As Boolean
            ' This test and the setter below form a pair for Trade_Flat: after SetTrade_FlatNull
            ' this returns True until a value is written again.
            Return Me.IsNull(Me.tablesp_BBG_ZALRORENTranCsh.Trade_FlatColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub SetTrade_FlatNull()
            ' The clear goes through normal DataRow versioning. For a row whose earlier values
            ' were accepted, RejectChanges after this call restores the previous Trade_Flat value.
            Me(Me.tablesp_BBG_ZALRORENTranCsh.Trade_FlatColumn) = Global.System.Convert.DBNull
        End Sub
        
    End Class
    
End Class
End Namespace
