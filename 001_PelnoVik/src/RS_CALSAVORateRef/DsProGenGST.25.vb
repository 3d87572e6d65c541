' Gives typed, per-column access to rows of three tables in the DsProGenGST dataset:
' aaAAAGSTClientCalsavo, sp_GenerateGAFTxt and sp_GenerateGSTGAF. Each accessor reads or writes
' through the base DataRow indexer, using a column object taken from the typed table the row
' belongs to, and casts the Object it gets back to the declared type. The two sp_ row classes
' cache their owning typed table in the constructor so that every accessor can reach its columns
' without casting again. Their getters turn a failed cast into a StrongTypingException, while the
' aaAAAGSTClientCalsavo getters let the raw cast exception through. For sp_GenerateGAFTxt, paired
' IsColNNull and SetColNNull methods let callers test for or store DBNull without calling the
' throwing getters.
Option Strict Off
Option Explicit On

Namespace RS_CALSAVORateRef
Partial Public Class DsProGenGST
    Inherits DataSet
    
    Partial Public Class aaAAAGSTClientCalsavoRow
        Inherits DataRow
        
        ''' <summary>
        ''' DebuggerNonUserCode makes the debugger step over this accessor when Just My Code is on,
        ''' so a breakpoint placed here may not be hit unless that setting is turned off.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property ContactPerson() As String
            Get
                ' There is no Try around this cast, unlike in the sp_ rows below. A ContactPerson
                ' cell holding DBNull therefore surfaces as a plain InvalidCastException from
                ' CType rather than as a StrongTypingException.
                Return CType(Me(Me.tableaaAAAGSTClientCalsavo.ContactPersonColumn),String)
            End Get
            Set
                ' The write goes through the DataRow indexer, so the column's own rules apply:
                ' DataType conversion, MaxLength, AllowDBNull and ReadOnly are checked, and the
                ' table's ColumnChanging and ColumnChanged events fire around the change.
                Me(Me.tableaaAAAGSTClientCalsavo.ContactPersonColumn) = value
            End Set
        End Property
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property KeyInDate() As Date
            Get
                ' Date is a value type, so CType of a DBNull here also throws InvalidCastException
                ' with nothing to fall back on. Check the cell with the base IsNull and the same
                ' column object before reading when it may be empty.
                Return CType(Me(Me.tableaaAAAGSTClientCalsavo.KeyInDateColumn),Date)
            End Get
            Set
                ' The value assigned here is a Date, which can never be DBNull, so this setter
                ' alone cannot clear the cell. To empty it, assign System.Convert.DBNull through
                ' the indexer, the way the SetColNNull methods further down do.
                Me(Me.tableaaAAAGSTClientCalsavo.KeyInDateColumn) = value
            End Set
        End Property
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property KeyInBy() As String
            Get
                ' This has the same unguarded cast as ContactPerson. A row whose KeyInBy cell is
                ' DBNull makes this getter throw InvalidCastException directly, so callers that
                ' can meet empty rows must test the cell first.
                Return CType(Me(Me.tableaaAAAGSTClientCalsavo.KeyInByColumn),String)
            End Get
            Set
                Me(Me.tableaaAAAGSTClientCalsavo.KeyInByColumn) = value
            End Set
        End Property
    End Class
    
    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    Public Class sp_GenerateGAFTxtRow
        Inherits DataRow
        
        ''' <summary>
        ''' Typed reference to the owning table, set once in the constructor. Every accessor in this
        ''' class uses it to fetch the Col1Column through Col15Column objects, which spares a cast
        ''' of Me.Table on each read or write.
        ''' </summary>
        Private tablesp_GenerateGAFTxt As sp_GenerateGAFTxtDataTable
        
        ''' <summary>
        ''' The constructor is Friend and takes a DataRowBuilder, which the table supplies when it
        ''' creates rows (for example through NewRow). Code outside this assembly therefore cannot
        ''' construct a row directly.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Friend Sub New(ByVal rb As DataRowBuilder)
            ' The base constructor attaches the row to the table that the builder carries, which
            ' is what makes Me.Table valid on the next line.
            MyBase.New(rb)
            ' The cast assumes the builder came from an sp_GenerateGAFTxtDataTable. A row built by
            ' any other table type fails here with InvalidCastException, and the field is never
            ' set.
            Me.tablesp_GenerateGAFTxt = CType(Me.Table,sp_GenerateGAFTxtDataTable)
        End Sub
        
        ''' <summary>
        ''' Col1 through Col14 are String columns that all follow this pattern; Col15 differs only
        ''' in being Integer.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property Col1() As String
            Get
                ' The Try turns a DBNull cell into a typed-dataset error. CType of DBNull.Value to
                ' String throws InvalidCastException, and the Catch rewraps it with the column and
                ' table named.
                Try 
                    Return CType(Me(Me.tablesp_GenerateGAFTxt.Col1Column),String)
                Catch e As InvalidCastException
                    ' The original InvalidCastException is kept as the inner exception. Callers
                    ' that want to avoid the throw should test IsCol1Null first: when it returns
                    ' True, skip reading Col1.
                    Throw New StrongTypingException("The value for column 'Col1' in table 'sp_GenerateGAFTxt' is DBNull.", e)
                End Try
            End Get
            Set
                ' To clear the cell, use SetCol1Null, which writes DBNull explicitly instead of
                ' relying on how the column converts whatever is assigned here.
                Me(Me.tablesp_GenerateGAFTxt.Col1Column) = value
            End Set
        End Property
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property Col2() As String
            Get
                Try 
                    ' Trace for a Col2 cell holding "ABC": the indexer returns the boxed string,
                    ' CType returns it unchanged, and the Catch is never entered.
                    Return CType(Me(Me.tablesp_GenerateGAFTxt.Col2Column),String)
                Catch e As InvalidCastException
                    Throw New StrongTypingException("The value for column 'Col2' in table 'sp_GenerateGAFTxt' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablesp_GenerateGAFTxt.Col2Column) = value
            End Set
        End Property
        
        ''' <summary>
        ''' Col3 through Col14 repeat the Col1 pattern with only the column object and message text
        ''' changed. Any change to the null handling must be made in each property separately, and
        ''' in its matching IsColNNull and SetColNNull pair as well.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property Col3() As String
            Get
                Try 
                    Return CType(Me(Me.tablesp_GenerateGAFTxt.Col3Column),String)
                Catch e As InvalidCastException
                    Throw New StrongTypingException("The value for column 'Col3' in table 'sp_GenerateGAFTxt' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablesp_GenerateGAFTxt.Col3Column) = value
            End Set
        End Property
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property Col4() As String
            Get
                Try 
                    Return CType(Me(Me.tablesp_GenerateGAFTxt.Col4Column),String)
                Catch e As InvalidCastException
                    Throw New StrongTypingException("The value for column 'Col4' in table 'sp_GenerateGAFTxt' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablesp_GenerateGAFTxt.Col4Column) = value
            End Set
        End Property
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property Col5() As String
            Get
                Try 
                    Return CType(Me(Me.tablesp_GenerateGAFTxt.Col5Column),String)
                Catch e As InvalidCastException
                    Throw New StrongTypingException("The value for column 'Col5' in table 'sp_GenerateGAFTxt' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablesp_GenerateGAFTxt.Col5Column) = value
            End Set
        End Property
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property Col6() As String
            Get
                Try 
                    Return CType(Me(Me.tablesp_GenerateGAFTxt.Col6Column),String)
                Catch e As InvalidCastException
                    Throw New StrongTypingException("The value for column 'Col6' in table 'sp_GenerateGAFTxt' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablesp_GenerateGAFTxt.Col6Column) = value
            End Set
        End Property
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property Col7() As String
            Get
                Try 
                    ' Under Option Strict Off, CType here is a runtime conversion. A non-string
                    ' value stored in the cell is converted to its string form, and only DBNull or
                    ' a value with no String conversion reaches the Catch.
                    Return CType(Me(Me.tablesp_GenerateGAFTxt.Col7Column),String)
                Catch e As InvalidCastException
                    Throw New StrongTypingException("The value for column 'Col7' in table 'sp_GenerateGAFTxt' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablesp_GenerateGAFTxt.Col7Column) = value
            End Set
        End Property
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property Col8() As String
            Get
                Try 
                    Return CType(Me(Me.tablesp_GenerateGAFTxt.Col8Column),String)
                Catch e As InvalidCastException
                    Throw New StrongTypingException("The value for column 'Col8' in table 'sp_GenerateGAFTxt' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablesp_GenerateGAFTxt.Col8Column) = value
            End Set
        End Property
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property Col9() As String
            Get
                Try 
                    Return CType(Me(Me.tablesp_GenerateGAFTxt.Col9Column),String)
                Catch e As InvalidCastException
                    Throw New StrongTypingException("The value for column 'Col9' in table 'sp_GenerateGAFTxt' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablesp_GenerateGAFTxt.Col9Column) = value
            End Set
        End Property
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property Col10() As String
            Get
                Try 
                    Return CType(Me(Me.tablesp_GenerateGAFTxt.Col10Column),String)
                Catch e As InvalidCastException
                    Throw New StrongTypingException("The value for column 'Col10' in table 'sp_GenerateGAFTxt' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablesp_GenerateGAFTxt.Col10Column) = value
            End Set
        End Property
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property Col11() As String
            Get
                Try 
                    Return CType(Me(Me.tablesp_GenerateGAFTxt.Col11Column),String)
                Catch e As InvalidCastException
                    Throw New StrongTypingException("The value for column 'Col11' in table 'sp_GenerateGAFTxt' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablesp_GenerateGAFTxt.Col11Column) = value
            End Set
        End Property
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property Col12() As String
            Get
                Try 
                    Return CType(Me(Me.tablesp_GenerateGAFTxt.Col12Column),String)
                Catch e As InvalidCastException
                    Throw New StrongTypingException("The value for column 'Col12' in table 'sp_GenerateGAFTxt' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablesp_GenerateGAFTxt.Col12Column) = value
            End Set
        End Property
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property Col13() As String
            Get
                Try 
                    Return CType(Me(Me.tablesp_GenerateGAFTxt.Col13Column),String)
                Catch e As InvalidCastException
                    Throw New StrongTypingException("The value for column 'Col13' in table 'sp_GenerateGAFTxt' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablesp_GenerateGAFTxt.Col13Column) = value
            End Set
        End Property
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property Col14() As String
            Get
                Try 
                    Return CType(Me(Me.tablesp_GenerateGAFTxt.Col14Column),String)
                Catch e As InvalidCastException
                    Throw New StrongTypingException("The value for column 'Col14' in table 'sp_GenerateGAFTxt' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablesp_GenerateGAFTxt.Col14Column) = value
            End Set
        End Property
        
        ''' <summary>
        ''' Col15 is the only Integer column of this row. Because Integer is a value type, an empty
        ''' cell has no Nothing-style value to return, and the getter can only throw.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property Col15() As Integer
            Get
                Try 
                    ' Example: a cell holding 42 returns 42. After SetCol15Null the cell holds
                    ' DBNull, CType to Integer throws InvalidCastException, and the Catch raises a
                    ' StrongTypingException naming Col15.
                    Return CType(Me(Me.tablesp_GenerateGAFTxt.Col15Column),Integer)
                Catch e As InvalidCastException
                    Throw New StrongTypingException("The value for column 'Col15' in table 'sp_GenerateGAFTxt' is DBNull.", e)
                End Try
            End Get
            Set
                ' The Integer is boxed and handed to the column, which converts it to its own
                ' DataType on storage. A column typed differently either converts the value or
                ' rejects it at this point.
                Me(Me.tablesp_GenerateGAFTxt.Col15Column) = value
            End Set
        End Property
        
        ''' <summary>
        ''' This checks the cell for DBNull without casting, so it never throws for an empty cell.
        ''' That is why it is the guard to call before the Col1 getter.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function IsCol1Null() As Boolean
            Return Me.IsNull(Me.tablesp_GenerateGAFTxt.Col1Column)
        End Function
        
        ''' <summary>
        ''' This writes System.Convert.DBNull, the same object as DBNull.Value. Afterwards
        ''' IsCol1Null returns True, and the Col1 getter throws until a new value is set.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub SetCol1Null()
            ' Like the property setters, this goes through the indexer. A column whose AllowDBNull
            ' is False therefore rejects the write with an exception instead of clearing the cell.
            Me(Me.tablesp_GenerateGAFTxt.Col1Column) = System.Convert.DBNull
        End Sub
        
        ''' <summary>
        ''' Each of the fifteen columns has its own IsColNNull and SetColNNull pair. Adding a column
        ''' means adding three members to match: the property and both helpers.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function IsCol2Null() As Boolean
            Return Me.IsNull(Me.tablesp_GenerateGAFTxt.Col2Column)
        End Function
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub SetCol2Null()
            Me(Me.tablesp_GenerateGAFTxt.Col2Column) = System.Convert.DBNull
        End Sub
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function IsCol3Null() As Boolean
            Return Me.IsNull(Me.tablesp_GenerateGAFTxt.Col3Column)
        End Function
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub SetCol3Null()
            Me(Me.tablesp_GenerateGAFTxt.Col3Column) = System.Convert.DBNull
        End Sub
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function IsCol4Null() As Boolean
            Return Me.IsNull(Me.tablesp_GenerateGAFTxt.Col4Column)
        End Function
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub SetCol4Null()
            Me(Me.tablesp_GenerateGAFTxt.Col4Column) = System.Convert.DBNull
        End Sub
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function IsCol5Null() As Boolean
            Return Me.IsNull(Me.tablesp_GenerateGAFTxt.Col5Column)
        End Function
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub SetCol5Null()
            Me(Me.tablesp_GenerateGAFTxt.Col5Column) = System.Convert.DBNull
        End Sub
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function IsCol6Null() As Boolean
            Return Me.IsNull(Me.tablesp_GenerateGAFTxt.Col6Column)
        End Function
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub SetCol6Null()
            Me(Me.tablesp_GenerateGAFTxt.Col6Column) = System.Convert.DBNull
        End Sub
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function IsCol7Null() As Boolean
            Return Me.IsNull(Me.tablesp_GenerateGAFTxt.Col7Column)
        End Function
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub SetCol7Null()
            Me(Me.tablesp_GenerateGAFTxt.Col7Column) = System.Convert.DBNull
        End Sub
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function IsCol8Null() As Boolean
            Return Me.IsNull(Me.tablesp_GenerateGAFTxt.Col8Column)
        End Function
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub SetCol8Null()
            Me(Me.tablesp_GenerateGAFTxt.Col8Column) = System.Convert.DBNull
        End Sub
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function IsCol9Null() As Boolean
            Return Me.IsNull(Me.tablesp_GenerateGAFTxt.Col9Column)
        End Function
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub SetCol9Null()
            Me(Me.tablesp_GenerateGAFTxt.Col9Column) = System.Convert.DBNull
        End Sub
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function IsCol10Null() As Boolean
            Return Me.IsNull(Me.tablesp_GenerateGAFTxt.Col10Column)
        End Function
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub SetCol10Null()
            Me(Me.tablesp_GenerateGAFTxt.Col10Column) = System.Convert.DBNull
        End Sub
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function IsCol11Null() As Boolean
            Return Me.IsNull(Me.tablesp_GenerateGAFTxt.Col11Column)
        End Function
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub SetCol11Null()
            Me(Me.tablesp_GenerateGAFTxt.Col11Column) = System.Convert.DBNull
        End Sub
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function IsCol12Null() As Boolean
            Return Me.IsNull(Me.tablesp_GenerateGAFTxt.Col12Column)
        End Function
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub SetCol12Null()
            Me(Me.tablesp_GenerateGAFTxt.Col12Column) = System.Convert.DBNull
        End Sub
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function IsCol13Null() As Boolean
            Return Me.IsNull(Me.tablesp_GenerateGAFTxt.Col13Column)
        End Function
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub SetCol13Null()
            Me(Me.tablesp_GenerateGAFTxt.Col13Column) = System.Convert.DBNull
        End Sub
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function IsCol14Null() As Boolean
            Return Me.IsNull(Me.tablesp_GenerateGAFTxt.Col14Column)
        End Function
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub SetCol14Null()
            Me(Me.tablesp_GenerateGAFTxt.Col14Column) = System.Convert.DBNull
        End Sub
        
        ''' <summary>
        ''' For an Integer column, this is the only way to learn that the cell is empty without
        ''' catching an exception, since the getter has no default value to return.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function IsCol15Null() As Boolean
            Return Me.IsNull(Me.tablesp_GenerateGAFTxt.Col15Column)
        End Function
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub SetCol15Null()
            ' After this call, reading Col15 raises StrongTypingException. Writing a new Integer
            ' through the Col15 setter makes the cell readable again.
            Me(Me.tablesp_GenerateGAFTxt.Col15Column) = System.Convert.DBNull
        End Sub
    End Class
    
    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    Partial Public Class sp_GenerateGSTGAFRow
        Inherits DataRow
        
        ''' <summary>
        ''' Typed reference to the sp_GenerateGSTGAF table, set in the constructor. All six
        ''' accessors below use it to reach their column objects.
        ''' </summary>
        Private tablesp_GenerateGSTGAF As sp_GenerateGSTGAFDataTable
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Friend Sub New(ByVal rb As DataRowBuilder)
            MyBase.New(rb)
            ' If Me.Table is not an sp_GenerateGSTGAFDataTable, this cast throws and the row is
            ' never usable. Every accessor below depends on this field having been set.
            Me.tablesp_GenerateGSTGAF = CType(Me.Table,sp_GenerateGSTGAFDataTable)
        End Sub
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property qGAFTrnID() As String
            Get
                Try 
                    ' A DBNull cell fails the String cast and reaches the Catch. Any other stored
                    ' value is converted to its string form by CType under Option Strict Off.
                    Return CType(Me(Me.tablesp_GenerateGSTGAF.qGAFTrnIDColumn),String)
                Catch e As InvalidCastException
                    ' The message and the inner exception follow the same scheme as in
                    ' sp_GenerateGAFTxtRow, so code that catches StrongTypingException handles
                    ' both row types alike.
                    Throw New StrongTypingException("The value for column 'qGAFTrnID' in table 'sp_GenerateGSTGAF' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablesp_GenerateGSTGAF.qGAFTrnIDColumn) = value
            End Set
        End Property
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property qScrTrnID() As String
            Get
                Try 
                    Return CType(Me(Me.tablesp_GenerateGSTGAF.qScrTrnIDColumn),String)
                Catch e As InvalidCastException
                    Throw New StrongTypingException("The value for column 'qScrTrnID' in table 'sp_GenerateGSTGAF' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablesp_GenerateGSTGAF.qScrTrnIDColumn) = value
            End Set
        End Property
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property qScrPolicyNo() As String
            Get
                Try 
                    Return CType(Me(Me.tablesp_GenerateGSTGAF.qScrPolicyNoColumn),String)
                Catch e As InvalidCastException
                    Throw New StrongTypingException("The value for column 'qScrPolicyNo' in table 'sp_GenerateGSTGAF' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablesp_GenerateGSTGAF.qScrPolicyNoColumn) = value
            End Set
        End Property
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property ScrUnderlyingValue() As Decimal
            Get
                Try 
                    ' Decimal keeps the amount exact. For example, a cell holding 1234.50 comes
                    ' back as 1234.50 with no rounding, while a DBNull cell raises
                    ' StrongTypingException naming ScrUnderlyingValue.
                    Return CType(Me(Me.tablesp_GenerateGSTGAF.ScrUnderlyingValueColumn),Decimal)
                Catch e As InvalidCastException
                    Throw New StrongTypingException("The value for column 'ScrUnderlyingValue' in table 'sp_GenerateGSTGAF' is DBNull.", e)
                End Try
            End Get
            Set
                ' The Decimal is boxed and stored by the column. If the column's DataType is a
                ' different numeric type, the value is converted at this point, and the write
                ' fails if it cannot be.
                Me(Me.tablesp_GenerateGSTGAF.ScrUnderlyingValueColumn) = value
            End Set
        End Property
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property TaxInvoice() As String
            Get
                Try 
                    ' This is the same DBNull translation as the other String accessors here; only
                    ' the column object and the message text change per property.
                    Return CType(Me(Me.tablesp_GenerateGSTGAF.TaxInvoiceColumn),String)
                Catch e As InvalidCastException
                    Throw New StrongTypingException("The value for column 'TaxInvoice' in table 'sp_GenerateGSTGAF' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablesp_GenerateGSTGAF.TaxInvoiceColumn) = value
            End Set
        End Property
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property qRecType() As String
            Get
                Try 
                    ' The value is read back in full, whatever its length. Any MaxLength limit on
                    ' the column is enforced only when writing through the setter below.
                    Return CType(Me(Me.tablesp_GenerateGSTGAF.qRecTypeColumn),String)
                Catch e As InvalidCastException
                    Throw New StrongTypingException("The value for column 'qRecType' in table 'sp_GenerateGSTGAF' is DBNull.", e)
                End Try
            End Get
            Set
                ' Like every other setter, this fires the table's column-change events, so a
                ' ColumnChanging handler attached to the table sees the proposed value before it
                ' is stored and can reject it.
                Me(Me.tablesp_GenerateGSTGAF.qRecTypeColumn) = value
            End Set
        End Property
        
    End Class
    
End Class
End Namespace
