' Typed row classes for the DsProGenBo DataSet expose the columns of four result tables as typed
' properties over the untyped DataRow indexer. Accessors reach cells through column objects held
' by each row's typed table rather than by column name. Getters cast the stored object to the
' property type, and most of them turn the cast failure that a DBNull cell causes into a
' StrongTypingException. The paired IsXNull and SetXNull methods read and write DBNull directly,
' so callers are expected to test IsXNull before reading any column that can be empty, because no
' getter returns Nothing or a default instead. Setters write straight through the DataRow indexer,
' so row state, column-change events and column constraints follow DataRow's normal rules.
Imports System.ComponentModel
Imports System.Xml.Serialization

Namespace RS_GarleNo
    
    Partial Public Class DsProGenBo
        Inherits System.Data.DataSet
        
        Partial Public Class sp_GenAccountMovementRow
            Inherits System.Data.DataRow
            
            ''' <summary>
            ''' Reads and writes the AmountCR cell through the column object on the row's typed
            ''' table, which avoids a name lookup on each access. DebuggerNonUserCode makes the
            ''' debugger step over this accessor under Just My Code, so stepping into it from caller
            ''' code goes straight past it.
            ''' </summary>
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Property AmountCR() As Double
                Get
                    ' The Try catches only the InvalidCastException that CType raises when the
                    ' cell holds DBNull; other exceptions from the indexer, such as reading a
                    ' deleted row, pass through unwrapped.
                    Try 
                        ' For a cell holding 250.75 the boxed Double unboxes to 250.75. The
                        ' column's data type is what keeps a Double in the cell, because the row
                        ' converts assigned values to that type before storing them.
                        Return CType(Me(Me.tablesp_GenAccountMovement.AmountCRColumn),Double)
                    Catch e As System.InvalidCastException
                        ' Wrapping keeps the original cast failure as InnerException while naming
                        ' the column and table in the message; the message assumes DBNull is the
                        ' only possible cause.
                        Throw New System.Data.StrongTypingException("The value for column 'AmountCR' in table 'sp_GenAccountMovement' is DBNull.", e)
                    End Try
                End Get
                Set
                    ' Assigning a Double can never put DBNull in the cell; SetAmountCRNull is the
                    ' only way shown here to empty it again.
                    Me(Me.tablesp_GenAccountMovement.AmountCRColumn) = value
                End Set
            End Property
            
            ''' <summary>
            ''' Same pattern as AmountCR but on the separate Amount column; nothing in these members
            ''' keeps Amount in step with AmountCR or AmountDR, so each must be set on its own.
            ''' </summary>
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Property Amount() As Double
                Get
                    Try 
                        ' A row whose Amount cell is DBNull throws here even if AmountCR holds a
                        ' value, so IsAmountNull must be checked independently of the other amount
                        ' checks.
                        Return CType(Me(Me.tablesp_GenAccountMovement.AmountColumn),Double)
                    Catch e As System.InvalidCastException
                        Throw New System.Data.StrongTypingException("The value for column 'Amount' in table 'sp_GenAccountMovement' is DBNull.", e)
                    End Try
                End Get
                Set
                    Me(Me.tablesp_GenAccountMovement.AmountColumn) = value
                End Set
            End Property
            
            ''' <summary>
            ''' A string column still throws on DBNull instead of returning Nothing or an empty
            ''' string, because VB's CType from DBNull to String is an invalid cast.
            ''' </summary>
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Property TranDesc() As String
                Get
                    Try 
                        ' A cell holding an empty string is not null: IsTranDescNull returns False
                        ' and this line returns the empty string unchanged.
                        Return CType(Me(Me.tablesp_GenAccountMovement.TranDescColumn),String)
                    Catch e As System.InvalidCastException
                        ' The two literals joined by the line continuation form a single message
                        ' of the same shape as the other columns' messages.
                        Throw New System.Data.StrongTypingException("The value for column 'TranDesc' in table 'sp_GenAccountMovement' is DBNul"& _ 
                                "l.", e)
                    End Try
                End Get
                Set
                    ' Assigning Nothing here is not the same as calling SetTranDescNull; use that
                    ' method when the cell must read back as DBNull.
                    Me(Me.tablesp_GenAccountMovement.TranDescColumn) = value
                End Set
            End Property
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Property KeyInBy() As String
                Get
                    Try 
                        ' KeyInBy follows the string pattern: a value comes back exactly as
                        ' stored, and DBNull becomes the StrongTypingException below.
                        Return CType(Me(Me.tablesp_GenAccountMovement.KeyInByColumn),String)
                    Catch e As System.InvalidCastException
                        Throw New System.Data.StrongTypingException("The value for column 'KeyInBy' in table 'sp_GenAccountMovement' is DBNull.", e)
                    End Try
                End Get
                Set
                    Me(Me.tablesp_GenAccountMovement.KeyInByColumn) = value
                End Set
            End Property
            
            ''' <summary>
            ''' Date is a value type with no null form, so a DBNull KeyInDate can only surface as
            ''' the exception below; there is no fallback such as Date.MinValue.
            ''' </summary>
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Property KeyInDate() As Date
                Get
                    Try 
                        ' A stored date keeps whatever time part was written; the cast does not
                        ' truncate it to midnight.
                        Return CType(Me(Me.tablesp_GenAccountMovement.KeyInDateColumn),Date)
                    Catch e As System.InvalidCastException
                        Throw New System.Data.StrongTypingException("The value for column 'KeyInDate' in table 'sp_GenAccountMovement' is DBNull"& _ 
                                ".", e)
                    End Try
                End Get
                Set
                    ' Writing a Date always leaves the cell non-null, so IsKeyInDateNull returns
                    ' False afterwards until SetKeyInDateNull runs.
                    Me(Me.tablesp_GenAccountMovement.KeyInDateColumn) = value
                End Set
            End Property
            
            ''' <summary>
            ''' Returns True when the TrnDate cell holds DBNull, passing the column object to
            ''' DataRow.IsNull so no name lookup happens.
            ''' </summary>
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Function IsTrnDateNull() As Boolean
                Return Me.IsNull(Me.tablesp_GenAccountMovement.TrnDateColumn)
            End Function
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Sub SetTrnDateNull()
                ' System.Convert.DBNull is the same object as DBNull.Value; a column configured
                ' with AllowDBNull False rejects this assignment with a NoNullAllowedException.
                Me(Me.tablesp_GenAccountMovement.TrnDateColumn) = System.Convert.DBNull
            End Sub
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Function IsTranIDNull() As Boolean
                ' Test this before reading TranID wherever the source can return rows without a
                ' transaction id, since the typed read throws on DBNull.
                Return Me.IsNull(Me.tablesp_GenAccountMovement.TranIDColumn)
            End Function
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Sub SetTranIDNull()
                ' After this call IsTranIDNull returns True and the typed TranID read throws until
                ' a value is assigned again.
                Me(Me.tablesp_GenAccountMovement.TranIDColumn) = System.Convert.DBNull
            End Sub
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Function IsFundCodeNull() As Boolean
                ' Returns the null state only; it does not distinguish a missing fund code from
                ' one that was explicitly cleared with SetFundCodeNull.
                Return Me.IsNull(Me.tablesp_GenAccountMovement.FundCodeColumn)
            End Function
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Sub SetFundCodeNull()
                Me(Me.tablesp_GenAccountMovement.FundCodeColumn) = System.Convert.DBNull
            End Sub
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Function IsGLCodeNull() As Boolean
                ' Same check for GLCode; each null helper on this row reads exactly one column, so
                ' a caller needing several columns must test each one.
                Return Me.IsNull(Me.tablesp_GenAccountMovement.GLCodeColumn)
            End Function
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Sub SetGLCodeNull()
                Me(Me.tablesp_GenAccountMovement.GLCodeColumn) = System.Convert.DBNull
            End Sub
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Function IsAmountDRNull() As Boolean
                ' Example: for a row with AmountDR DBNull and AmountCR 100, this returns True and
                ' IsAmountCRNull returns False, so a caller summing both must skip or substitute
                ' AmountDR, since reading it would throw.
                Return Me.IsNull(Me.tablesp_GenAccountMovement.AmountDRColumn)
            End Function
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Sub SetAmountDRNull()
                ' Clearing AmountDR does not touch AmountCR or Amount; the three amount cells are
                ' nulled independently.
                Me(Me.tablesp_GenAccountMovement.AmountDRColumn) = System.Convert.DBNull
            End Sub
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Function IsAmountCRNull() As Boolean
                ' Guard for the AmountCR getter above; reading AmountCR without this check is safe
                ' only when the source never leaves that cell empty.
                Return Me.IsNull(Me.tablesp_GenAccountMovement.AmountCRColumn)
            End Function
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Sub SetAmountCRNull()
                Me(Me.tablesp_GenAccountMovement.AmountCRColumn) = System.Convert.DBNull
            End Sub
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Function IsAmountNull() As Boolean
                ' Guard for the Amount getter; it reports DBNull, not zero, so a stored 0.0
                ' returns False here.
                Return Me.IsNull(Me.tablesp_GenAccountMovement.AmountColumn)
            End Function
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Sub SetAmountNull()
                ' Puts DBNull in Amount; a later read of Amount then raises StrongTypingException
                ' instead of returning 0.
                Me(Me.tablesp_GenAccountMovement.AmountColumn) = System.Convert.DBNull
            End Sub
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Function IsTranDescNull() As Boolean
                ' True only for DBNull in TranDesc; whitespace or empty text counts as a value.
                Return Me.IsNull(Me.tablesp_GenAccountMovement.TranDescColumn)
            End Function
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Sub SetTranDescNull()
                Me(Me.tablesp_GenAccountMovement.TranDescColumn) = System.Convert.DBNull
            End Sub
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Function IsKeyInByNull() As Boolean
                ' Guard for KeyInBy; the getter above throws on the case this returns True for.
                Return Me.IsNull(Me.tablesp_GenAccountMovement.KeyInByColumn)
            End Function
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Sub SetKeyInByNull()
                Me(Me.tablesp_GenAccountMovement.KeyInByColumn) = System.Convert.DBNull
            End Sub
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Function IsKeyInDateNull() As Boolean
                ' Guard for KeyInDate, whose getter cannot represent a missing date any other way
                ' than by throwing.
                Return Me.IsNull(Me.tablesp_GenAccountMovement.KeyInDateColumn)
            End Function
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Sub SetKeyInDateNull()
                ' Clears the key-in date; afterwards IsKeyInDateNull is the only safe way to
                ' inspect the cell.
                Me(Me.tablesp_GenAccountMovement.KeyInDateColumn) = System.Convert.DBNull
            End Sub
        End Class
        
        '''<summary>
        '''Represents strongly named DataRow class.
        '''</summary>
        Public Class sp_AccMovementDtlRow
            Inherits System.Data.DataRow
            
            ''' <summary>
            ''' Typed view of Me.Table, assigned once in the constructor; every accessor in this
            ''' class dereferences it, so it must be set before any of them run.
            ''' </summary>
            Private tablesp_AccMovementDtl As sp_AccMovementDtlDataTable
            
            ''' <summary>
            ''' Friend because rows come from the owning table's row-creation path, which supplies
            ''' the DataRowBuilder; DataRowBuilder has no public constructor, so code cannot build a
            ''' detached row of this type directly.
            ''' </summary>
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Friend Sub New(ByVal rb As System.Data.DataRowBuilder)
                ' The base constructor links the row to its table, which is what makes Me.Table
                ' available on the next line.
                MyBase.New(rb)
                ' Caching the cast here saves repeating it in every accessor; it throws
                ' InvalidCastException if the builder belongs to a table of another type.
                Me.tablesp_AccMovementDtl = CType(Me.Table,sp_AccMovementDtlDataTable)
            End Sub
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Property GLCode() As String
                Get
                    Try 
                        ' Example: a cell holding "1001" returns "1001"; a DBNull cell jumps to
                        ' the catch below.
                        Return CType(Me(Me.tablesp_AccMovementDtl.GLCodeColumn),String)
                    Catch e As System.InvalidCastException
                        Throw New System.Data.StrongTypingException("The value for column 'GLCode' in table 'sp_AccMovementDtl' is DBNull.", e)
                    End Try
                End Get
                Set
                    ' The assigned string is stored as given; no trimming or case change is
                    ' applied here.
                    Me(Me.tablesp_AccMovementDtl.GLCodeColumn) = value
                End Set
            End Property
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Property KeyInBy() As String
                Get
                    Try 
                        ' Reads the detail row's KeyInBy column, separate from the column of the
                        ' same name on sp_GenAccountMovementRow.
                        Return CType(Me(Me.tablesp_AccMovementDtl.KeyInByColumn),String)
                    Catch e As System.InvalidCastException
                        Throw New System.Data.StrongTypingException("The value for column 'KeyInBy' in table 'sp_AccMovementDtl' is DBNull.", e)
                    End Try
                End Get
                Set
                    Me(Me.tablesp_AccMovementDtl.KeyInByColumn) = value
                End Set
            End Property
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Property KeyInDate() As Date
                Get
                    Try 
                        ' A DBNull KeyInDate cannot become a Date, so this cast fails and the
                        ' catch below converts the failure.
                        Return CType(Me(Me.tablesp_AccMovementDtl.KeyInDateColumn),Date)
                    Catch e As System.InvalidCastException
                        Throw New System.Data.StrongTypingException("The value for column 'KeyInDate' in table 'sp_AccMovementDtl' is DBNull.", e)
                    End Try
                End Get
                Set
                    Me(Me.tablesp_AccMovementDtl.KeyInDateColumn) = value
                End Set
            End Property
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Property TrnDate() As Date
                Get
                    Try 
                        ' TrnDate follows the same Date rule: no default value is substituted for
                        ' an empty cell.
                        Return CType(Me(Me.tablesp_AccMovementDtl.TrnDateColumn),Date)
                    Catch e As System.InvalidCastException
                        Throw New System.Data.StrongTypingException("The value for column 'TrnDate' in table 'sp_AccMovementDtl' is DBNull.", e)
                    End Try
                End Get
                Set
                    Me(Me.tablesp_AccMovementDtl.TrnDateColumn) = value
                End Set
            End Property
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Property TranID() As String
                Get
                    Try 
                        ' TranID is stored as a string, so any numeric-looking id is returned as
                        ' text and compared as text by callers.
                        Return CType(Me(Me.tablesp_AccMovementDtl.TranIDColumn),String)
                    Catch e As System.InvalidCastException
                        Throw New System.Data.StrongTypingException("The value for column 'TranID' in table 'sp_AccMovementDtl' is DBNull.", e)
                    End Try
                End Get
                Set
                    Me(Me.tablesp_AccMovementDtl.TranIDColumn) = value
                End Set
            End Property
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Property FundCode() As String
                Get
                    Try 
                        ' FundCode read with the standard DBNull-to-StrongTypingException
                        ' conversion.
                        Return CType(Me(Me.tablesp_AccMovementDtl.FundCodeColumn),String)
                    Catch e As System.InvalidCastException
                        Throw New System.Data.StrongTypingException("The value for column 'FundCode' in table 'sp_AccMovementDtl' is DBNull.", e)
                    End Try
                End Get
                Set
                    Me(Me.tablesp_AccMovementDtl.FundCodeColumn) = value
                End Set
            End Property
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Property AmountDR() As Double
                Get
                    Try 
                        ' AmountDR and AmountCR are read independently; a row may have either,
                        ' both or neither filled, and each needs its own null check.
                        Return CType(Me(Me.tablesp_AccMovementDtl.AmountDRColumn),Double)
                    Catch e As System.InvalidCastException
                        Throw New System.Data.StrongTypingException("The value for column 'AmountDR' in table 'sp_AccMovementDtl' is DBNull.", e)
                    End Try
                End Get
                Set
                    Me(Me.tablesp_AccMovementDtl.AmountDRColumn) = value
                End Set
            End Property
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Property AmountCR() As Double
                Get
                    Try 
                        ' For a credit of 75.5 with AmountDR empty, this returns 75.5 while
                        ' reading AmountDR throws.
                        Return CType(Me(Me.tablesp_AccMovementDtl.AmountCRColumn),Double)
                    Catch e As System.InvalidCastException
                        Throw New System.Data.StrongTypingException("The value for column 'AmountCR' in table 'sp_AccMovementDtl' is DBNull.", e)
                    End Try
                End Get
                Set
                    Me(Me.tablesp_AccMovementDtl.AmountCRColumn) = value
                End Set
            End Property
            
            ''' <summary>
            ''' SumDBCR is stored in its own column; setting AmountDR or AmountCR leaves it
            ''' unchanged, and these members never compute it from them.
            ''' </summary>
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Property SumDBCR() As Double
                Get
                    Try 
                        ' Returns only what the result table holds; for AmountDR 100 and AmountCR
                        ' 40 nothing here derives a value, so SumDBCR reads whatever was loaded or
                        ' assigned.
                        Return CType(Me(Me.tablesp_AccMovementDtl.SumDBCRColumn),Double)
                    Catch e As System.InvalidCastException
                        Throw New System.Data.StrongTypingException("The value for column 'SumDBCR' in table 'sp_AccMovementDtl' is DBNull.", e)
                    End Try
                End Get
                Set
                    ' Assigning here does not update AmountDR or AmountCR either; each column is
                    ' written on its own.
                    Me(Me.tablesp_AccMovementDtl.SumDBCRColumn) = value
                End Set
            End Property
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Property Description() As String
                Get
                    Try 
                        ' Description uses the same pattern as the other string columns: text
                        ' comes back unchanged and DBNull throws.
                        Return CType(Me(Me.tablesp_AccMovementDtl.DescriptionColumn),String)
                    Catch e As System.InvalidCastException
                        Throw New System.Data.StrongTypingException("The value for column 'Description' in table 'sp_AccMovementDtl' is DBNull.", e)
                    End Try
                End Get
                Set
                    Me(Me.tablesp_AccMovementDtl.DescriptionColumn) = value
                End Set
            End Property
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Function IsGLCodeNull() As Boolean
                ' Null guard for the detail row's GLCode; it reads the detail table's column, not
                ' the one on sp_GenAccountMovementRow.
                Return Me.IsNull(Me.tablesp_AccMovementDtl.GLCodeColumn)
            End Function
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Sub SetGLCodeNull()
                Me(Me.tablesp_AccMovementDtl.GLCodeColumn) = System.Convert.DBNull
            End Sub
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Function IsKeyInByNull() As Boolean
                Return Me.IsNull(Me.tablesp_AccMovementDtl.KeyInByColumn)
            End Function
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Sub SetKeyInByNull()
                Me(Me.tablesp_AccMovementDtl.KeyInByColumn) = System.Convert.DBNull
            End Sub
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Function IsKeyInDateNull() As Boolean
                Return Me.IsNull(Me.tablesp_AccMovementDtl.KeyInDateColumn)
            End Function
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Sub SetKeyInDateNull()
                Me(Me.tablesp_AccMovementDtl.KeyInDateColumn) = System.Convert.DBNull
            End Sub
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Function IsTrnDateNull() As Boolean
                ' True when TrnDate is DBNull; check this before the TrnDate getter, which has no
                ' other way to report an empty date.
                Return Me.IsNull(Me.tablesp_AccMovementDtl.TrnDateColumn)
            End Function
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Sub SetTrnDateNull()
                Me(Me.tablesp_AccMovementDtl.TrnDateColumn) = System.Convert.DBNull
            End Sub
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Function IsTranIDNull() As Boolean
                Return Me.IsNull(Me.tablesp_AccMovementDtl.TranIDColumn)
            End Function
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Sub SetTranIDNull()
                Me(Me.tablesp_AccMovementDtl.TranIDColumn) = System.Convert.DBNull
            End Sub
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Function IsFundCodeNull() As Boolean
                Return Me.IsNull(Me.tablesp_AccMovementDtl.FundCodeColumn)
            End Function
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Sub SetFundCodeNull()
                Me(Me.tablesp_AccMovementDtl.FundCodeColumn) = System.Convert.DBNull
            End Sub
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Function IsAmountDRNull() As Boolean
                ' Guard for AmountDR; a stored 0.0 is a value and returns False.
                Return Me.IsNull(Me.tablesp_AccMovementDtl.AmountDRColumn)
            End Function
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Sub SetAmountDRNull()
                Me(Me.tablesp_AccMovementDtl.AmountDRColumn) = System.Convert.DBNull
            End Sub
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Function IsAmountCRNull() As Boolean
                Return Me.IsNull(Me.tablesp_AccMovementDtl.AmountCRColumn)
            End Function
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Sub SetAmountCRNull()
                ' After clearing AmountCR, SumDBCR still holds its previous value.
                Me(Me.tablesp_AccMovementDtl.AmountCRColumn) = System.Convert.DBNull
            End Sub
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Function IsSumDBCRNull() As Boolean
                ' Guard for SumDBCR, whose emptiness is independent of the two amount columns.
                Return Me.IsNull(Me.tablesp_AccMovementDtl.SumDBCRColumn)
            End Function
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Sub SetSumDBCRNull()
                Me(Me.tablesp_AccMovementDtl.SumDBCRColumn) = System.Convert.DBNull
            End Sub
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Function IsDescriptionNull() As Boolean
                Return Me.IsNull(Me.tablesp_AccMovementDtl.DescriptionColumn)
            End Function
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Sub SetDescriptionNull()
                ' Empties Description; the getter then throws until a new string is assigned.
                Me(Me.tablesp_AccMovementDtl.DescriptionColumn) = System.Convert.DBNull
            End Sub
        End Class
        
        '''<summary>
        '''Represents strongly named DataRow class.
        '''</summary>
        Public Class pLorvoVexDailyTrialBalanceMstSelectByCashFlagRow
            Inherits System.Data.DataRow
            
            ''' <summary>
            ''' Typed view of this row's table, set in the constructor below for use by any typed
            ''' access to its columns.
            ''' </summary>
            Private tablepLorvoVexDailyTrialBalanceMstSelectByCashFlag As pLorvoVexDailyTrialBalanceMstSelectByCashFlagDataTable
            
            ''' <summary>
            ''' Friend constructor fed by the owning table's DataRowBuilder; it only links the row
            ''' and caches the typed table.
            ''' </summary>
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Friend Sub New(ByVal rb As System.Data.DataRowBuilder)
                MyBase.New(rb)
                ' Fails with InvalidCastException if the row's table is not this typed table.
                Me.tablepLorvoVexDailyTrialBalanceMstSelectByCashFlag = CType(Me.Table,pLorvoVexDailyTrialBalanceMstSelectByCashFlagDataTable)
            End Sub
            
        End Class
        
        '''<summary>
        '''Represents strongly named DataRow class.
        '''</summary>
        Public Class pLorvoVexDailyTrialBalanceMstGetLstTB4EOYRollRow
            Inherits System.Data.DataRow
            
            ''' <summary>
            ''' Cached typed table for the EOY roll row; qFundCode and LastTB both read their column
            ''' objects from it.
            ''' </summary>
            Private tablepLorvoVexDailyTrialBalanceMstGetLstTB4EOYRoll As pLorvoVexDailyTrialBalanceMstGetLstTB4EOYRollDataTable
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Friend Sub New(ByVal rb As System.Data.DataRowBuilder)
                MyBase.New(rb)
                ' The cast runs once per row; every later access reuses this field.
                Me.tablepLorvoVexDailyTrialBalanceMstGetLstTB4EOYRoll = CType(Me.Table,pLorvoVexDailyTrialBalanceMstGetLstTB4EOYRollDataTable)
            End Sub
            
            ''' <summary>
            ''' This getter has no Try, so a DBNull qFundCode surfaces as a plain
            ''' InvalidCastException from CType rather than a StrongTypingException, and callers
            ''' catching only StrongTypingException will not catch it.
            ''' </summary>
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Property qFundCode() As String
                Get
                    ' A stored fund code comes back as the exact string held in the cell.
                    Return CType(Me(Me.tablepLorvoVexDailyTrialBalanceMstGetLstTB4EOYRoll.qFundCodeColumn),String)
                End Get
                Set
                    Me(Me.tablepLorvoVexDailyTrialBalanceMstGetLstTB4EOYRoll.qFundCodeColumn) = value
                End Set
            End Property
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Property LastTB() As Date
                Get
                    Try 
                        ' LastTB follows the guarded pattern: a stored date is returned, and
                        ' DBNull is converted to the StrongTypingException below.
                        Return CType(Me(Me.tablepLorvoVexDailyTrialBalanceMstGetLstTB4EOYRoll.LastTBColumn),Date)
                    Catch e As System.InvalidCastException
                        ' The table name is split across two literals by the line continuation;
                        ' joined, they name the table in full in the message.
                        Throw New System.Data.StrongTypingException("The value for column 'LastTB' in table 'pLorvoVexDailyTrialBalanceMstGetLstTB4E"& _ 
                                "OYRoll' is DBNull.", e)
                    End Try
                End Get
                Set
                    Me(Me.tablepLorvoVexDailyTrialBalanceMstGetLstTB4EOYRoll.LastTBColumn) = value
                End Set
            End Property
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Function IsLastTBNull() As Boolean
                ' Check this before reading LastTB; a fund with no LastTB value makes the getter
                ' throw.
                Return Me.IsNull(Me.tablepLorvoVexDailyTrialBalanceMstGetLstTB4EOYRoll.LastTBColumn)
            End Function
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Sub SetLastTBNull()
                ' Clears LastTB only; qFundCode on the same row is unaffected and still readable.
                Me(Me.tablepLorvoVexDailyTrialBalanceMstGetLstTB4EOYRoll.LastTBColumn) = System.Convert.DBNull
            End Sub
        End Class
        
    End Class
    
End Namespace
