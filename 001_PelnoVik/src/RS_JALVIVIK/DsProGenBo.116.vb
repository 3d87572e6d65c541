' Typed DataRow classes for the DsProGenBo DataSet, each wrapping one row of a result table and
' reaching its columns through a typed table reference that the row's constructor caches from
' Me.Table. Property getters cast the stored object to the column's .NET type, and those wrapped
' in Try turn the InvalidCastException raised by a DBNull value into a StrongTypingException;
' setters write straight through the DataRow indexer. Every getter that uses that Try also has an
' IsXNull / SetXNull pair, so callers are expected to test with IsXNull before reading. qFundCode
' and SettleGL have neither the Try nor a null pair. Rows are built from a DataRowBuilder supplied
' by a DataTable, and the constructor's cast means a row exists only when bound to its matching
' typed table.
Namespace RS_JALVIVIK
Partial Public Class DsProGenBo
    Inherits Global.System.Data.DataSet
    
    Partial Public Class sp_GenAccountMovementRow
        Inherits Global.System.Data.DataRow
        
        ''' <summary>
        ''' Stores DBNull in TrnDate through the DataRow indexer, so the same column validation and
        ''' change tracking apply as for any assignment: if the column disallows nulls ADO.NET
        ''' throws, and an Unchanged row becomes Modified.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub SetTrnDateNull()
            ' Convert.DBNull is the same object as DBNull.Value, the marker DataRow.IsNull looks
            ' for.
            Me(Me.tablesp_GenAccountMovement.TrnDateColumn) = Global.System.Convert.DBNull
        End Sub
        
        ''' <summary>
        ''' Reports whether TranID holds DBNull, using the cached table's column object rather than
        ''' a name lookup, so no string search happens per call.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function IsTranIDNull() As Boolean
            Return Me.IsNull(Me.tablesp_GenAccountMovement.TranIDColumn)
        End Function
        
        ''' <summary>
        ''' Clears TranID to DBNull; IsTranIDNull returns True afterwards until a real value is
        ''' assigned again.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub SetTranIDNull()
            Me(Me.tablesp_GenAccountMovement.TranIDColumn) = Global.System.Convert.DBNull
        End Sub
        
        ''' <summary>
        ''' Tests FundCode for DBNull. Callers use it to decide between reading the value and
        ''' treating the field as absent.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function IsFundCodeNull() As Boolean
            Return Me.IsNull(Me.tablesp_GenAccountMovement.FundCodeColumn)
        End Function
        
        ''' <summary>
        ''' Writes DBNull into FundCode; like every SetXNull here it goes through the row indexer,
        ''' so the row's RowState and column-change events behave as for a normal edit.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub SetFundCodeNull()
            Me(Me.tablesp_GenAccountMovement.FundCodeColumn) = Global.System.Convert.DBNull
        End Sub
        
        ''' <summary>
        ''' True when GLCode holds DBNull.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function IsGLCodeNull() As Boolean
            Return Me.IsNull(Me.tablesp_GenAccountMovement.GLCodeColumn)
        End Function
        
        ''' <summary>
        ''' Clears GLCode to DBNull.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub SetGLCodeNull()
            Me(Me.tablesp_GenAccountMovement.GLCodeColumn) = Global.System.Convert.DBNull
        End Sub
        
        ''' <summary>
        ''' True when AmountDR holds DBNull. A stored zero is a value, not a null, so a row with
        ''' AmountDR = 0 returns False.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function IsAmountDRNull() As Boolean
            Return Me.IsNull(Me.tablesp_GenAccountMovement.AmountDRColumn)
        End Function
        
        ''' <summary>
        ''' Sets AmountDR to DBNull, which is distinct from setting it to 0.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub SetAmountDRNull()
            Me(Me.tablesp_GenAccountMovement.AmountDRColumn) = Global.System.Convert.DBNull
        End Sub
        
        ''' <summary>
        ''' True when AmountCR holds DBNull. Like AmountDR, a stored 0 counts as a value here.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function IsAmountCRNull() As Boolean
            Return Me.IsNull(Me.tablesp_GenAccountMovement.AmountCRColumn)
        End Function
        
        ''' <summary>
        ''' Sets AmountCR to DBNull rather than to zero.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub SetAmountCRNull()
            Me(Me.tablesp_GenAccountMovement.AmountCRColumn) = Global.System.Convert.DBNull
        End Sub
        
        ''' <summary>
        ''' True when Amount holds DBNull.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function IsAmountNull() As Boolean
            Return Me.IsNull(Me.tablesp_GenAccountMovement.AmountColumn)
        End Function
        
        ''' <summary>
        ''' Sets Amount to DBNull.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub SetAmountNull()
            Me(Me.tablesp_GenAccountMovement.AmountColumn) = Global.System.Convert.DBNull
        End Sub
        
        ''' <summary>
        ''' True when TranDesc holds DBNull. An empty string is a value, so a row holding "" returns
        ''' False.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function IsTranDescNull() As Boolean
            Return Me.IsNull(Me.tablesp_GenAccountMovement.TranDescColumn)
        End Function
        
        ''' <summary>
        ''' Sets TranDesc to DBNull.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub SetTranDescNull()
            Me(Me.tablesp_GenAccountMovement.TranDescColumn) = Global.System.Convert.DBNull
        End Sub
        
        ''' <summary>
        ''' True when KeyInBy holds DBNull.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function IsKeyInByNull() As Boolean
            Return Me.IsNull(Me.tablesp_GenAccountMovement.KeyInByColumn)
        End Function
        
        ''' <summary>
        ''' Sets KeyInBy to DBNull.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub SetKeyInByNull()
            Me(Me.tablesp_GenAccountMovement.KeyInByColumn) = Global.System.Convert.DBNull
        End Sub
        
        ''' <summary>
        ''' True when KeyInDate holds DBNull; a Date column cannot hold Nothing as a null marker, so
        ''' this test is the only null check for it.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function IsKeyInDateNull() As Boolean
            Return Me.IsNull(Me.tablesp_GenAccountMovement.KeyInDateColumn)
        End Function
        
        ''' <summary>
        ''' Sets KeyInDate to DBNull.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub SetKeyInDateNull()
            Me(Me.tablesp_GenAccountMovement.KeyInDateColumn) = Global.System.Convert.DBNull
        End Sub
    End Class
    
    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    Public Class sp_AccMovementDtlRow
        Inherits Global.System.Data.DataRow
        
        ''' <summary>
        ''' Typed view of Me.Table, assigned once in the constructor; every accessor below reaches
        ''' its DataColumn objects through it, so it must be set before any property or IsXNull call
        ''' runs.
        ''' </summary>
        Private tablesp_AccMovementDtl As sp_AccMovementDtlDataTable
        
        ''' <summary>
        ''' Friend limits construction to this assembly, and the DataRowBuilder parameter can only
        ''' come from a DataTable creating a row (NewRow or a load), so rows are never built
        ''' standalone.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            ' The base constructor runs first because it attaches the row to its table; Me.Table
            ' is only valid after this call.
            MyBase.New(rb)
            ' Casting once here avoids a cast in every accessor; if the builder came from a table
            ' of another type, this throws InvalidCastException and no row is produced.
            Me.tablesp_AccMovementDtl = CType(Me.Table,sp_AccMovementDtlDataTable)
        End Sub
        
        ''' <summary>
        ''' String wrapper for GLCode. Reading a DBNull value throws StrongTypingException, so check
        ''' IsGLCodeNull first; writing assigns through the row indexer.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property GLCode() As String
            Get
                ' CType from DBNull to String raises InvalidCastException, which the Catch
                ' rethrows as StrongTypingException with the original exception kept as
                ' InnerException.
                Try 
                    Return CType(Me(Me.tablesp_AccMovementDtl.GLCodeColumn),String)
                Catch e As Global.System.InvalidCastException
                    ' Only InvalidCastException is caught; any other failure from the indexer,
                    ' such as reading a deleted row, propagates unchanged.
                    Throw New Global.System.Data.StrongTypingException("The value for column 'GLCode' in table 'sp_AccMovementDtl' is DBNull.", e)
                End Try
            End Get
            Set
                ' The DataRow indexer checks the value against the column's DataType and raises
                ' column-change events before storing it.
                Me(Me.tablesp_AccMovementDtl.GLCodeColumn) = value
            End Set
        End Property
        
        ''' <summary>
        ''' String wrapper for KeyInBy, read and written the same way as GLCode; guard reads with
        ''' IsKeyInByNull.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property KeyInBy() As String
            Get
                Try 
                    Return CType(Me(Me.tablesp_AccMovementDtl.KeyInByColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'KeyInBy' in table 'sp_AccMovementDtl' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablesp_AccMovementDtl.KeyInByColumn) = value
            End Set
        End Property
        
        ''' <summary>
        ''' Date wrapper for KeyInDate. Example: for a row whose KeyInDate is DBNull,
        ''' IsKeyInDateNull returns True while reading this property throws StrongTypingException,
        ''' so test first.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property KeyInDate() As Date
            Get
                Try 
                    ' Unboxes the stored value as Date; DBNull cannot convert and lands in the
                    ' Catch below.
                    Return CType(Me(Me.tablesp_AccMovementDtl.KeyInDateColumn),Date)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'KeyInDate' in table 'sp_AccMovementDtl' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablesp_AccMovementDtl.KeyInDateColumn) = value
            End Set
        End Property
        
        ''' <summary>
        ''' Date wrapper for TrnDate; guard reads with IsTrnDateNull, since a DBNull TrnDate makes
        ''' this getter throw.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property TrnDate() As Date
            Get
                Try 
                    Return CType(Me(Me.tablesp_AccMovementDtl.TrnDateColumn),Date)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'TrnDate' in table 'sp_AccMovementDtl' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablesp_AccMovementDtl.TrnDateColumn) = value
            End Set
        End Property
        
        ''' <summary>
        ''' String wrapper for TranID; a DBNull TranID makes the getter throw, so check IsTranIDNull
        ''' first.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property TranID() As String
            Get
                Try 
                    Return CType(Me(Me.tablesp_AccMovementDtl.TranIDColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'TranID' in table 'sp_AccMovementDtl' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablesp_AccMovementDtl.TranIDColumn) = value
            End Set
        End Property
        
        ''' <summary>
        ''' String wrapper for FundCode with the same DBNull behaviour as the other string columns.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property FundCode() As String
            Get
                Try 
                    Return CType(Me(Me.tablesp_AccMovementDtl.FundCodeColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'FundCode' in table 'sp_AccMovementDtl' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablesp_AccMovementDtl.FundCodeColumn) = value
            End Set
        End Property
        
        ''' <summary>
        ''' Double wrapper for AmountDR. A DBNull here throws on read rather than returning 0, so
        ''' code that sums rows must check IsAmountDRNull or it stops at the first null.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property AmountDR() As Double
            Get
                Try 
                    ' Converts the boxed column value to Double; a DBNull reaches the Catch
                    ' instead.
                    Return CType(Me(Me.tablesp_AccMovementDtl.AmountDRColumn),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'AmountDR' in table 'sp_AccMovementDtl' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablesp_AccMovementDtl.AmountDRColumn) = value
            End Set
        End Property
        
        ''' <summary>
        ''' Double wrapper for AmountCR; like AmountDR, a null throws on read instead of reading as
        ''' zero.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property AmountCR() As Double
            Get
                Try 
                    Return CType(Me(Me.tablesp_AccMovementDtl.AmountCRColumn),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'AmountCR' in table 'sp_AccMovementDtl' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablesp_AccMovementDtl.AmountCRColumn) = value
            End Set
        End Property
        
        ''' <summary>
        ''' Double wrapper for SumDBCR. The value is returned as stored in the column; nothing in
        ''' this row derives it from AmountDR or AmountCR, so editing those does not change it.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property SumDBCR() As Double
            Get
                Try 
                    Return CType(Me(Me.tablesp_AccMovementDtl.SumDBCRColumn),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'SumDBCR' in table 'sp_AccMovementDtl' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablesp_AccMovementDtl.SumDBCRColumn) = value
            End Set
        End Property
        
        ''' <summary>
        ''' String wrapper for Description; guard reads with IsDescriptionNull.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property Description() As String
            Get
                Try 
                    Return CType(Me(Me.tablesp_AccMovementDtl.DescriptionColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Description' in table 'sp_AccMovementDtl' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablesp_AccMovementDtl.DescriptionColumn) = value
            End Set
        End Property
        
        ''' <summary>
        ''' True when GLCode holds DBNull; call it before the GLCode getter to avoid
        ''' StrongTypingException.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function IsGLCodeNull() As Boolean
            Return Me.IsNull(Me.tablesp_AccMovementDtl.GLCodeColumn)
        End Function
        
        ''' <summary>
        ''' Clears GLCode to DBNull; the GLCode getter throws from then on until a value is
        ''' assigned.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub SetGLCodeNull()
            Me(Me.tablesp_AccMovementDtl.GLCodeColumn) = Global.System.Convert.DBNull
        End Sub
        
        ''' <summary>
        ''' True when KeyInBy holds DBNull.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function IsKeyInByNull() As Boolean
            Return Me.IsNull(Me.tablesp_AccMovementDtl.KeyInByColumn)
        End Function
        
        ''' <summary>
        ''' Clears KeyInBy to DBNull.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub SetKeyInByNull()
            Me(Me.tablesp_AccMovementDtl.KeyInByColumn) = Global.System.Convert.DBNull
        End Sub
        
        ''' <summary>
        ''' True when KeyInDate holds DBNull.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function IsKeyInDateNull() As Boolean
            Return Me.IsNull(Me.tablesp_AccMovementDtl.KeyInDateColumn)
        End Function
        
        ''' <summary>
        ''' Clears KeyInDate to DBNull, the only way to mark a Date column empty through this class.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub SetKeyInDateNull()
            Me(Me.tablesp_AccMovementDtl.KeyInDateColumn) = Global.System.Convert.DBNull
        End Sub
        
        ''' <summary>
        ''' True when TrnDate holds DBNull.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function IsTrnDateNull() As Boolean
            Return Me.IsNull(Me.tablesp_AccMovementDtl.TrnDateColumn)
        End Function
        
        ''' <summary>
        ''' Clears TrnDate to DBNull.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub SetTrnDateNull()
            Me(Me.tablesp_AccMovementDtl.TrnDateColumn) = Global.System.Convert.DBNull
        End Sub
        
        ''' <summary>
        ''' True when TranID holds DBNull.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function IsTranIDNull() As Boolean
            Return Me.IsNull(Me.tablesp_AccMovementDtl.TranIDColumn)
        End Function
        
        ''' <summary>
        ''' Clears TranID to DBNull.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub SetTranIDNull()
            Me(Me.tablesp_AccMovementDtl.TranIDColumn) = Global.System.Convert.DBNull
        End Sub
        
        ''' <summary>
        ''' True when FundCode holds DBNull.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function IsFundCodeNull() As Boolean
            Return Me.IsNull(Me.tablesp_AccMovementDtl.FundCodeColumn)
        End Function
        
        ''' <summary>
        ''' Clears FundCode to DBNull.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub SetFundCodeNull()
            Me(Me.tablesp_AccMovementDtl.FundCodeColumn) = Global.System.Convert.DBNull
        End Sub
        
        ''' <summary>
        ''' True when AmountDR holds DBNull; a stored 0 returns False.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function IsAmountDRNull() As Boolean
            Return Me.IsNull(Me.tablesp_AccMovementDtl.AmountDRColumn)
        End Function
        
        ''' <summary>
        ''' Stores DBNull in AmountDR, distinct from a stored 0.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub SetAmountDRNull()
            Me(Me.tablesp_AccMovementDtl.AmountDRColumn) = Global.System.Convert.DBNull
        End Sub
        
        ''' <summary>
        ''' True when AmountCR holds DBNull; a stored 0 returns False.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function IsAmountCRNull() As Boolean
            Return Me.IsNull(Me.tablesp_AccMovementDtl.AmountCRColumn)
        End Function
        
        ''' <summary>
        ''' Stores DBNull in AmountCR, distinct from a stored 0.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub SetAmountCRNull()
            Me(Me.tablesp_AccMovementDtl.AmountCRColumn) = Global.System.Convert.DBNull
        End Sub
        
        ''' <summary>
        ''' True when SumDBCR holds DBNull.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function IsSumDBCRNull() As Boolean
            Return Me.IsNull(Me.tablesp_AccMovementDtl.SumDBCRColumn)
        End Function
        
        ''' <summary>
        ''' Stores DBNull in SumDBCR; the other amount columns are left as they are.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub SetSumDBCRNull()
            Me(Me.tablesp_AccMovementDtl.SumDBCRColumn) = Global.System.Convert.DBNull
        End Sub
        
        ''' <summary>
        ''' True when Description holds DBNull; an empty string returns False.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function IsDescriptionNull() As Boolean
            Return Me.IsNull(Me.tablesp_AccMovementDtl.DescriptionColumn)
        End Function
        
        ''' <summary>
        ''' Clears Description to DBNull.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub SetDescriptionNull()
            Me(Me.tablesp_AccMovementDtl.DescriptionColumn) = Global.System.Convert.DBNull
        End Sub
    End Class
    
    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    Public Class pLorvoVexDailyTrialBalanceMstSelectByCashFlagRow
        Inherits Global.System.Data.DataRow
        
        ''' <summary>
        ''' Cached typed table, assigned in the constructor.
        ''' </summary>
        Private tablepLorvoVexDailyTrialBalanceMstSelectByCashFlag As pLorvoVexDailyTrialBalanceMstSelectByCashFlagDataTable
        
        ''' <summary>
        ''' Only a DataTable can supply the DataRowBuilder, so rows come from NewRow or a load into
        ''' the matching table.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            ' The base constructor runs first so that Me.Table is set before the cast below reads
            ' it.
            MyBase.New(rb)
            Me.tablepLorvoVexDailyTrialBalanceMstSelectByCashFlag = CType(Me.Table,pLorvoVexDailyTrialBalanceMstSelectByCashFlagDataTable)
        End Sub
        
    End Class
    
    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    Public Class pLorvoVexDailyTrialBalanceMstGetLstTB4EOYRollRow
        Inherits Global.System.Data.DataRow
        
        ''' <summary>
        ''' Cached typed table through which qFundCode and LastTB reach their columns.
        ''' </summary>
        Private tablepLorvoVexDailyTrialBalanceMstGetLstTB4EOYRoll As pLorvoVexDailyTrialBalanceMstGetLstTB4EOYRollDataTable
        
        ''' <summary>
        ''' Binds the new row to its table; the cast fails with InvalidCastException if the
        ''' builder's table is of another type.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tablepLorvoVexDailyTrialBalanceMstGetLstTB4EOYRoll = CType(Me.Table,pLorvoVexDailyTrialBalanceMstGetLstTB4EOYRollDataTable)
        End Sub
        
        ''' <summary>
        ''' String wrapper for qFundCode without a Try block or null pair, so a DBNull value
        ''' surfaces as a bare InvalidCastException rather than StrongTypingException; test with the
        ''' inherited IsNull if nulls are possible.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property qFundCode() As String
            Get
                ' CType from DBNull to String throws here directly, with nothing to wrap it.
                Return CType(Me(Me.tablepLorvoVexDailyTrialBalanceMstGetLstTB4EOYRoll.qFundCodeColumn),String)
            End Get
            Set
                Me(Me.tablepLorvoVexDailyTrialBalanceMstGetLstTB4EOYRoll.qFundCodeColumn) = value
            End Set
        End Property
        
        ''' <summary>
        ''' Date wrapper for LastTB; a DBNull value throws StrongTypingException, so check
        ''' IsLastTBNull before reading.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property LastTB() As Date
            Get
                Try 
                    Return CType(Me(Me.tablepLorvoVexDailyTrialBalanceMstGetLstTB4EOYRoll.LastTBColumn),Date)
                Catch e As Global.System.InvalidCastException
                    ' The table name is split across two literals joined with &, giving one
                    ' message string that names the whole table.
                    Throw New Global.System.Data.StrongTypingException("The value for column 'LastTB' in table 'pLorvoVexDailyTrialBalanceMstGetLstTB4EOYRol"& _ 
                            "l' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablepLorvoVexDailyTrialBalanceMstGetLstTB4EOYRoll.LastTBColumn) = value
            End Set
        End Property
        
        ''' <summary>
        ''' True when LastTB holds DBNull. Example: with LastTB empty this returns True and the
        ''' LastTB getter throws.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function IsLastTBNull() As Boolean
            Return Me.IsNull(Me.tablepLorvoVexDailyTrialBalanceMstGetLstTB4EOYRoll.LastTBColumn)
        End Function
        
        ''' <summary>
        ''' Stores DBNull in LastTB.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub SetLastTBNull()
            Me(Me.tablepLorvoVexDailyTrialBalanceMstGetLstTB4EOYRoll.LastTBColumn) = Global.System.Convert.DBNull
        End Sub
    End Class
    
    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    Public Class pLorvoVexSettlementTrnSelectTotRoundingAdjRow
        Inherits Global.System.Data.DataRow
        
        ''' <summary>
        ''' Cached typed table through which qFundCode, SettleGL and TotAdjustment reach their
        ''' columns.
        ''' </summary>
        Private tablepLorvoVexSettlementTrnSelectTotRoundingAdj As pLorvoVexSettlementTrnSelectTotRoundingAdjDataTable
        
        ''' <summary>
        ''' Binds the new row to its table; construction fails if the builder's table is of another
        ''' type.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tablepLorvoVexSettlementTrnSelectTotRoundingAdj = CType(Me.Table,pLorvoVexSettlementTrnSelectTotRoundingAdjDataTable)
        End Sub
        
        ''' <summary>
        ''' String wrapper for qFundCode; with no Try, a DBNull value raises InvalidCastException
        ''' directly.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property qFundCode() As String
            Get
                Return CType(Me(Me.tablepLorvoVexSettlementTrnSelectTotRoundingAdj.qFundCodeColumn),String)
            End Get
            Set
                Me(Me.tablepLorvoVexSettlementTrnSelectTotRoundingAdj.qFundCodeColumn) = value
            End Set
        End Property
        
        ''' <summary>
        ''' String wrapper for SettleGL; like qFundCode it has no null test of its own, so use the
        ''' inherited IsNull before reading when nulls may occur.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property SettleGL() As String
            Get
                Return CType(Me(Me.tablepLorvoVexSettlementTrnSelectTotRoundingAdj.SettleGLColumn),String)
            End Get
            Set
                Me(Me.tablepLorvoVexSettlementTrnSelectTotRoundingAdj.SettleGLColumn) = value
            End Set
        End Property
        
        ''' <summary>
        ''' Decimal wrapper for TotAdjustment. A DBNull value throws StrongTypingException rather
        ''' than reading as 0, so check IsTotAdjustmentNull first.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property TotAdjustment() As Decimal
            Get
                Try 
                    ' Unboxes the stored value as Decimal, keeping exact decimal digits instead of
                    ' Double rounding.
                    Return CType(Me(Me.tablepLorvoVexSettlementTrnSelectTotRoundingAdj.TotAdjustmentColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'TotAdjustment' in table 'pLorvoVexSettlementTrnSelectTotRoundin"& _ 
                            "gAdj' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablepLorvoVexSettlementTrnSelectTotRoundingAdj.TotAdjustmentColumn) = value
            End Set
        End Property
        
        ''' <summary>
        ''' True when TotAdjustment holds DBNull; a stored 0 returns False.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function IsTotAdjustmentNull() As Boolean
            Return Me.IsNull(Me.tablepLorvoVexSettlementTrnSelectTotRoundingAdj.TotAdjustmentColumn)
        End Function
        
        ''' <summary>
        ''' Stores DBNull in TotAdjustment, distinct from a zero adjustment.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub SetTotAdjustmentNull()
            Me(Me.tablepLorvoVexSettlementTrnSelectTotRoundingAdj.TotAdjustmentColumn) = Global.System.Convert.DBNull
        End Sub
    End Class
    
    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    Partial Public Class pLorvoVexPositionMstHstSelectActiveFundListRow
        Inherits Global.System.Data.DataRow
        
        ''' <summary>
        ''' Friend and the DataRowBuilder parameter together keep row creation inside the owning
        ''' table.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            ' The base constructor must run first, since the cast after it reads Me.Table, which
            ' the base call sets.
            MyBase.New(rb)
            ' Rows are created only by the owning
            ' pLorvoVexPositionMstHstSelectActiveFundListDataTable, and the cast binds the row to it.
            Me.tablepLorvoVexPositionMstHstSelectActiveFundList = CType(Me.Table,pLorvoVexPositionMstHstSelectActiveFundListDataTable)
        End Sub
        
    End Class
    
End Class
End Namespace
