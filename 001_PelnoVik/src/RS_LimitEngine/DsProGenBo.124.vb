' Typed row classes wrap rows of several result tables of DsProGenBo, mapping each column to a
' CLR-typed property. Each row holds a reference to its owning typed DataTable and reads or writes
' cells through that table's DataColumn objects via the DataRow indexer. Getters cast the stored
' object to Date, String, Double or Decimal. Where a Try block is present, the
' InvalidCastException raised by a DBNull cell is rethrown as StrongTypingException. For nullable
' columns, callers test IsXxxNull before reading Xxx, and SetXxxNull writes DBNull, so later reads
' of that property throw until a real value is stored again.
Option Strict Off
Option Explicit On

Imports System.ComponentModel
Imports System.Xml.Serialization

Namespace RS_LimitEngine
Partial Public Class DsProGenBo
    Inherits DataSet
    
    Partial Public Class sp_GenAccountMovementRow
        Inherits DataRow
        
        ''' <summary>
        ''' Reads and writes KeyInDate through the column object held by tablesp_GenAccountMovement,
        ''' so the lookup only finds the right cell when the row belongs to that table.
        ''' </summary>
        <DebuggerNonUserCodeAttribute(),  _
         CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property KeyInDate() As Date
            Get
                ' A DBNull cell cannot convert to Date, so CType throws InvalidCastException. The
                ' Catch names only that type, so any other exception from the indexer passes
                ' through unchanged.
                Try 
                    Return CType(Me(Me.tablesp_GenAccountMovement.KeyInDateColumn),  _
                            Date)
                Catch e As InvalidCastException
                    ' The original cast failure is kept as the inner exception, so callers see a
                    ' single StrongTypingException type for null cells. Calling IsKeyInDateNull
                    ' first avoids the throw entirely.
                    Throw New StrongTypingException("The value for column 'KeyInDate' in table 'sp_GenAccountMovement' is DBNull.",  _
                            e)
                End Try
            End Get
            Set
                ' Writing through the DataRow indexer goes through the row's change tracking and
                ' column-change events. The value must be acceptable to the column's DataType or
                ' the assignment fails there.
                Me(Me.tablesp_GenAccountMovement.KeyInDateColumn) = value
            End Set
        End Property
        
        ''' <summary>
        ''' Returns True only when the TrnDate cell holds DBNull. Callers use it to tell an absent
        ''' date from a stored one before reading the date.
        ''' </summary>
        <DebuggerNonUserCodeAttribute(),  _
         CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function IsTrnDateNull() As Boolean
            Return Me.IsNull(Me.tablesp_GenAccountMovement.TrnDateColumn)
        End Function
        
        <DebuggerNonUserCodeAttribute(),  _
         CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub SetTrnDateNull()
            ' Convert.DBNull is DBNull.Value, so this clears the cell rather than writing a
            ' default date; afterward IsTrnDateNull returns True.
            Me(Me.tablesp_GenAccountMovement.TrnDateColumn) = System.Convert.DBNull
        End Sub
        
        <DebuggerNonUserCodeAttribute(),  _
         CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function IsTranIDNull() As Boolean
            ' Same DBNull test as IsTrnDateNull, applied to TranIDColumn of the owning table.
            Return Me.IsNull(Me.tablesp_GenAccountMovement.TranIDColumn)
        End Function
        
        <DebuggerNonUserCodeAttribute(),  _
         CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub SetTranIDNull()
            ' Clears TranID to DBNull, so IsTranIDNull then returns True.
            Me(Me.tablesp_GenAccountMovement.TranIDColumn) = System.Convert.DBNull
        End Sub
        
        <DebuggerNonUserCodeAttribute(),  _
         CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function IsFundCodeNull() As Boolean
            ' Returns True only for a DBNull FundCode cell, so a stored code of any text gives
            ' False.
            Return Me.IsNull(Me.tablesp_GenAccountMovement.FundCodeColumn)
        End Function
        
        <DebuggerNonUserCodeAttribute(),  _
         CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub SetFundCodeNull()
            ' Writes DBNull into FundCode; the row's change tracking records it like any other
            ' value change.
            Me(Me.tablesp_GenAccountMovement.FundCodeColumn) = System.Convert.DBNull
        End Sub
        
        <DebuggerNonUserCodeAttribute(),  _
         CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function IsGLCodeNull() As Boolean
            ' Tests GLCodeColumn for DBNull using the column object cached on the owning table.
            Return Me.IsNull(Me.tablesp_GenAccountMovement.GLCodeColumn)
        End Function
        
        <DebuggerNonUserCodeAttribute(),  _
         CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub SetGLCodeNull()
            ' Clears GLCode to DBNull; IsGLCodeNull then reports True until a new code is written.
            Me(Me.tablesp_GenAccountMovement.GLCodeColumn) = System.Convert.DBNull
        End Sub
        
        <DebuggerNonUserCodeAttribute(),  _
         CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function IsAmountDRNull() As Boolean
            ' A DBNull amount differs from one holding zero: with the cell set to 0.0 this returns
            ' False, and only after SetAmountDRNull does it return True.
            Return Me.IsNull(Me.tablesp_GenAccountMovement.AmountDRColumn)
        End Function
        
        <DebuggerNonUserCodeAttribute(),  _
         CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub SetAmountDRNull()
            ' Marks the debit amount as absent instead of zero, so sums over the column can tell
            ' the two apart by calling IsAmountDRNull.
            Me(Me.tablesp_GenAccountMovement.AmountDRColumn) = System.Convert.DBNull
        End Sub
        
        <DebuggerNonUserCodeAttribute(),  _
         CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function IsAmountCRNull() As Boolean
            ' Same DBNull check as IsAmountDRNull, applied to the AmountCR column.
            Return Me.IsNull(Me.tablesp_GenAccountMovement.AmountCRColumn)
        End Function
        
        <DebuggerNonUserCodeAttribute(),  _
         CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub SetAmountCRNull()
            ' Clears AmountCR to DBNull; a zero credit must instead be written as the number 0.
            Me(Me.tablesp_GenAccountMovement.AmountCRColumn) = System.Convert.DBNull
        End Sub
        
        <DebuggerNonUserCodeAttribute(),  _
         CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function IsAmountNull() As Boolean
            ' Tests the Amount column, which is separate from AmountDR and AmountCR, so each of
            ' the three may be null on its own.
            Return Me.IsNull(Me.tablesp_GenAccountMovement.AmountColumn)
        End Function
        
        <DebuggerNonUserCodeAttribute(),  _
         CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub SetAmountNull()
            ' Clears only Amount; AmountDR and AmountCR keep their values.
            Me(Me.tablesp_GenAccountMovement.AmountColumn) = System.Convert.DBNull
        End Sub
        
        <DebuggerNonUserCodeAttribute(),  _
         CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function IsTranDescNull() As Boolean
            ' Returns True when the TranDesc cell holds DBNull.
            Return Me.IsNull(Me.tablesp_GenAccountMovement.TranDescColumn)
        End Function
        
        <DebuggerNonUserCodeAttribute(),  _
         CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub SetTranDescNull()
            ' Writes DBNull into TranDesc, removing any stored description.
            Me(Me.tablesp_GenAccountMovement.TranDescColumn) = System.Convert.DBNull
        End Sub
        
        <DebuggerNonUserCodeAttribute(),  _
         CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function IsKeyInByNull() As Boolean
            ' Returns True when no KeyInBy value is stored in the row.
            Return Me.IsNull(Me.tablesp_GenAccountMovement.KeyInByColumn)
        End Function
        
        <DebuggerNonUserCodeAttribute(),  _
         CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub SetKeyInByNull()
            ' Clears KeyInBy to DBNull; IsKeyInByNull then returns True.
            Me(Me.tablesp_GenAccountMovement.KeyInByColumn) = System.Convert.DBNull
        End Sub
        
        <DebuggerNonUserCodeAttribute(),  _
         CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function IsKeyInDateNull() As Boolean
            ' While this returns True, reading the KeyInDate property above throws
            ' StrongTypingException, so check it first.
            Return Me.IsNull(Me.tablesp_GenAccountMovement.KeyInDateColumn)
        End Function
        
        <DebuggerNonUserCodeAttribute(),  _
         CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub SetKeyInDateNull()
            ' After this call IsKeyInDateNull returns True and the KeyInDate getter throws until a
            ' Date is written again.
            Me(Me.tablesp_GenAccountMovement.KeyInDateColumn) = System.Convert.DBNull
        End Sub
    End Class
    
    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    Public Class sp_AccMovementDtlRow
        Inherits DataRow
        
        ''' <summary>
        ''' Typed table reference set once in the constructor, so each accessor reaches its column
        ''' objects without recasting Me.Table on every call.
        ''' </summary>
        Private tablesp_AccMovementDtl As sp_AccMovementDtlDataTable
        
        <DebuggerNonUserCodeAttribute(),  _
         CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Friend Sub New(ByVal rb As DataRowBuilder)
            MyBase.New(rb)
            ' The base constructor attaches the row to its table first, which is why Me.Table is
            ' available here. The cast throws InvalidCastException if the builder belongs to a
            ' table of another type.
            Me.tablesp_AccMovementDtl = CType(Me.Table,sp_AccMovementDtlDataTable)
        End Sub
        
        <DebuggerNonUserCodeAttribute(),  _
         CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property GLCode() As String
            Get
                Try 
                    ' A DBNull cell makes the String conversion throw InvalidCastException, which
                    ' the Catch below turns into StrongTypingException. A stored string is
                    ' returned unchanged.
                    Return CType(Me(Me.tablesp_AccMovementDtl.GLCodeColumn),String)
                Catch e As InvalidCastException
                    Throw New StrongTypingException("The value for column 'GLCode' in table 'sp_AccMovementDtl' is DBNull.", e)
                End Try
            End Get
            Set
                ' Assigning Nothing or DBNull here stores a null cell, which IsGLCodeNull then
                ' reports.
                Me(Me.tablesp_AccMovementDtl.GLCodeColumn) = value
            End Set
        End Property
        
        <DebuggerNonUserCodeAttribute(),  _
         CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property KeyInBy() As String
            Get
                Try 
                    ' Same pattern as GLCode: call IsKeyInByNull before reading to avoid the
                    ' exception on a DBNull cell.
                    Return CType(Me(Me.tablesp_AccMovementDtl.KeyInByColumn),String)
                Catch e As InvalidCastException
                    Throw New StrongTypingException("The value for column 'KeyInBy' in table 'sp_AccMovementDtl' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablesp_AccMovementDtl.KeyInByColumn) = value
            End Set
        End Property
        
        <DebuggerNonUserCodeAttribute(),  _
         CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property KeyInDate() As Date
            Get
                Try 
                    ' Converts the boxed cell to Date; a DBNull cell ends in
                    ' StrongTypingException, so pair every read with IsKeyInDateNull.
                    Return CType(Me(Me.tablesp_AccMovementDtl.KeyInDateColumn),Date)
                Catch e As InvalidCastException
                    Throw New StrongTypingException("The value for column 'KeyInDate' in table 'sp_AccMovementDtl' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablesp_AccMovementDtl.KeyInDateColumn) = value
            End Set
        End Property
        
        <DebuggerNonUserCodeAttribute(),  _
         CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property TrnDate() As Date
            Get
                Try 
                    ' TrnDate follows the same DBNull rule as KeyInDate, and the two columns are
                    ' independent: either may be null while the other holds a date.
                    Return CType(Me(Me.tablesp_AccMovementDtl.TrnDateColumn),Date)
                Catch e As InvalidCastException
                    Throw New StrongTypingException("The value for column 'TrnDate' in table 'sp_AccMovementDtl' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablesp_AccMovementDtl.TrnDateColumn) = value
            End Set
        End Property
        
        <DebuggerNonUserCodeAttribute(),  _
         CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property TranID() As String
            Get
                Try 
                    ' Returns the stored TranID text; a DBNull cell throws, so check IsTranIDNull
                    ' first.
                    Return CType(Me(Me.tablesp_AccMovementDtl.TranIDColumn),String)
                Catch e As InvalidCastException
                    Throw New StrongTypingException("The value for column 'TranID' in table 'sp_AccMovementDtl' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablesp_AccMovementDtl.TranIDColumn) = value
            End Set
        End Property
        
        <DebuggerNonUserCodeAttribute(),  _
         CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property FundCode() As String
            Get
                Try 
                    ' Reads FundCode as text; only a DBNull cell fails the conversion and is
                    ' rethrown as StrongTypingException.
                    Return CType(Me(Me.tablesp_AccMovementDtl.FundCodeColumn),String)
                Catch e As InvalidCastException
                    Throw New StrongTypingException("The value for column 'FundCode' in table 'sp_AccMovementDtl' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablesp_AccMovementDtl.FundCodeColumn) = value
            End Set
        End Property
        
        <DebuggerNonUserCodeAttribute(),  _
         CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property AmountDR() As Double
            Get
                Try 
                    ' The cell is unboxed as Double. For example, a stored 150.25 comes back as
                    ' 150.25, while DBNull throws instead of yielding 0.
                    Return CType(Me(Me.tablesp_AccMovementDtl.AmountDRColumn),Double)
                Catch e As InvalidCastException
                    Throw New StrongTypingException("The value for column 'AmountDR' in table 'sp_AccMovementDtl' is DBNull.", e)
                End Try
            End Get
            Set
                ' The Double value is boxed and stored. To record "no debit" use SetAmountDRNull,
                ' because writing 0 stores a real zero.
                Me(Me.tablesp_AccMovementDtl.AmountDRColumn) = value
            End Set
        End Property
        
        <DebuggerNonUserCodeAttribute(),  _
         CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property AmountCR() As Double
            Get
                Try 
                    ' Same Double conversion as AmountDR; a DBNull credit throws rather than
                    ' reading as zero.
                    Return CType(Me(Me.tablesp_AccMovementDtl.AmountCRColumn),Double)
                Catch e As InvalidCastException
                    Throw New StrongTypingException("The value for column 'AmountCR' in table 'sp_AccMovementDtl' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablesp_AccMovementDtl.AmountCRColumn) = value
            End Set
        End Property
        
        <DebuggerNonUserCodeAttribute(),  _
         CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property SumDBCR() As Double
            Get
                Try 
                    ' Reads SumDBCR as a Double stored in the row itself; nothing here computes it
                    ' from AmountDR or AmountCR.
                    Return CType(Me(Me.tablesp_AccMovementDtl.SumDBCRColumn),Double)
                Catch e As InvalidCastException
                    Throw New StrongTypingException("The value for column 'SumDBCR' in table 'sp_AccMovementDtl' is DBNull.", e)
                End Try
            End Get
            Set
                ' Writing SumDBCR does not change AmountDR or AmountCR, so keeping the three
                ' columns consistent is left to whoever sets them.
                Me(Me.tablesp_AccMovementDtl.SumDBCRColumn) = value
            End Set
        End Property
        
        <DebuggerNonUserCodeAttribute(),  _
         CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property Description() As String
            Get
                Try 
                    ' Returns Description text; a DBNull cell goes through the same
                    ' InvalidCastException to StrongTypingException path as the other getters.
                    Return CType(Me(Me.tablesp_AccMovementDtl.DescriptionColumn),String)
                Catch e As InvalidCastException
                    Throw New StrongTypingException("The value for column 'Description' in table 'sp_AccMovementDtl' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablesp_AccMovementDtl.DescriptionColumn) = value
            End Set
        End Property
        
        <DebuggerNonUserCodeAttribute(),  _
         CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function IsGLCodeNull() As Boolean
            ' Returns True when GLCode holds DBNull, the one case in which the GLCode getter
            ' throws.
            Return Me.IsNull(Me.tablesp_AccMovementDtl.GLCodeColumn)
        End Function
        
        <DebuggerNonUserCodeAttribute(),  _
         CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub SetGLCodeNull()
            ' Clears GLCode; later reads of the GLCode property throw until a value is assigned.
            Me(Me.tablesp_AccMovementDtl.GLCodeColumn) = System.Convert.DBNull
        End Sub
        
        <DebuggerNonUserCodeAttribute(),  _
         CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function IsKeyInByNull() As Boolean
            ' Guard for the KeyInBy getter: True means a read would throw StrongTypingException.
            Return Me.IsNull(Me.tablesp_AccMovementDtl.KeyInByColumn)
        End Function
        
        <DebuggerNonUserCodeAttribute(),  _
         CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub SetKeyInByNull()
            ' Writes DBNull.Value into KeyInBy.
            Me(Me.tablesp_AccMovementDtl.KeyInByColumn) = System.Convert.DBNull
        End Sub
        
        <DebuggerNonUserCodeAttribute(),  _
         CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function IsKeyInDateNull() As Boolean
            ' Guard for KeyInDate reads in this table's rows.
            Return Me.IsNull(Me.tablesp_AccMovementDtl.KeyInDateColumn)
        End Function
        
        <DebuggerNonUserCodeAttribute(),  _
         CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub SetKeyInDateNull()
            ' Clears KeyInDate; IsKeyInDateNull returns True afterward.
            Me(Me.tablesp_AccMovementDtl.KeyInDateColumn) = System.Convert.DBNull
        End Sub
        
        <DebuggerNonUserCodeAttribute(),  _
         CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function IsTrnDateNull() As Boolean
            ' Guard for the TrnDate getter, which throws on a DBNull cell.
            Return Me.IsNull(Me.tablesp_AccMovementDtl.TrnDateColumn)
        End Function
        
        <DebuggerNonUserCodeAttribute(),  _
         CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub SetTrnDateNull()
            ' Writes DBNull into TrnDate without touching KeyInDate.
            Me(Me.tablesp_AccMovementDtl.TrnDateColumn) = System.Convert.DBNull
        End Sub
        
        <DebuggerNonUserCodeAttribute(),  _
         CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function IsTranIDNull() As Boolean
            ' True when TranID holds DBNull.
            Return Me.IsNull(Me.tablesp_AccMovementDtl.TranIDColumn)
        End Function
        
        <DebuggerNonUserCodeAttribute(),  _
         CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub SetTranIDNull()
            ' Clears TranID to DBNull.
            Me(Me.tablesp_AccMovementDtl.TranIDColumn) = System.Convert.DBNull
        End Sub
        
        <DebuggerNonUserCodeAttribute(),  _
         CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function IsFundCodeNull() As Boolean
            ' True when FundCode holds DBNull.
            Return Me.IsNull(Me.tablesp_AccMovementDtl.FundCodeColumn)
        End Function
        
        <DebuggerNonUserCodeAttribute(),  _
         CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub SetFundCodeNull()
            ' Clears FundCode to DBNull.
            Me(Me.tablesp_AccMovementDtl.FundCodeColumn) = System.Convert.DBNull
        End Sub
        
        <DebuggerNonUserCodeAttribute(),  _
         CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function IsAmountDRNull() As Boolean
            ' Separates an absent debit from a zero debit: a stored 0.0 gives False here.
            Return Me.IsNull(Me.tablesp_AccMovementDtl.AmountDRColumn)
        End Function
        
        <DebuggerNonUserCodeAttribute(),  _
         CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub SetAmountDRNull()
            ' Stores DBNull in AmountDR instead of a numeric zero.
            Me(Me.tablesp_AccMovementDtl.AmountDRColumn) = System.Convert.DBNull
        End Sub
        
        <DebuggerNonUserCodeAttribute(),  _
         CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function IsAmountCRNull() As Boolean
            ' Separates an absent credit from a zero credit.
            Return Me.IsNull(Me.tablesp_AccMovementDtl.AmountCRColumn)
        End Function
        
        <DebuggerNonUserCodeAttribute(),  _
         CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub SetAmountCRNull()
            ' Stores DBNull in AmountCR.
            Me(Me.tablesp_AccMovementDtl.AmountCRColumn) = System.Convert.DBNull
        End Sub
        
        <DebuggerNonUserCodeAttribute(),  _
         CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function IsSumDBCRNull() As Boolean
            ' True only when the SumDBCR cell holds DBNull; a stored 0.0 returns False.
            Return Me.IsNull(Me.tablesp_AccMovementDtl.SumDBCRColumn)
        End Function
        
        <DebuggerNonUserCodeAttribute(),  _
         CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub SetSumDBCRNull()
            ' Clears SumDBCR; the SumDBCR getter throws until a Double is written again.
            Me(Me.tablesp_AccMovementDtl.SumDBCRColumn) = System.Convert.DBNull
        End Sub
        
        <DebuggerNonUserCodeAttribute(),  _
         CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function IsDescriptionNull() As Boolean
            ' True when Description holds DBNull.
            Return Me.IsNull(Me.tablesp_AccMovementDtl.DescriptionColumn)
        End Function
        
        <DebuggerNonUserCodeAttribute(),  _
         CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub SetDescriptionNull()
            ' Clears Description to DBNull.
            Me(Me.tablesp_AccMovementDtl.DescriptionColumn) = System.Convert.DBNull
        End Sub
    End Class
    
    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    Public Class pLorvoVexDailyTrialBalanceMstSelectByCashFlagRow
        Inherits DataRow
        
        ''' <summary>
        ''' Typed table reference set in the constructor below; the row has no column accessors, so
        ''' the constructor is its only user.
        ''' </summary>
        Private tablepLorvoVexDailyTrialBalanceMstSelectByCashFlag As pLorvoVexDailyTrialBalanceMstSelectByCashFlagDataTable
        
        <DebuggerNonUserCodeAttribute(),  _
         CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Friend Sub New(ByVal rb As DataRowBuilder)
            MyBase.New(rb)
            ' The cast ties the row to pLorvoVexDailyTrialBalanceMstSelectByCashFlagDataTable. A
            ' builder from any other table makes it throw InvalidCastException.
            Me.tablepLorvoVexDailyTrialBalanceMstSelectByCashFlag = CType(Me.Table,pLorvoVexDailyTrialBalanceMstSelectByCashFlagDataTable)
        End Sub
        
    End Class
    
    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    Public Class pLorvoVexDailyTrialBalanceMstGetLstTB4EOYRollRow
        Inherits DataRow
        
        ''' <summary>
        ''' Cached typed table whose qFundCodeColumn and LastTBColumn objects the accessors below
        ''' index the row with.
        ''' </summary>
        Private tablepLorvoVexDailyTrialBalanceMstGetLstTB4EOYRoll As pLorvoVexDailyTrialBalanceMstGetLstTB4EOYRollDataTable
        
        <DebuggerNonUserCodeAttribute(),  _
         CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Friend Sub New(ByVal rb As DataRowBuilder)
            MyBase.New(rb)
            ' The cast succeeds only when the row was built by a
            ' pLorvoVexDailyTrialBalanceMstGetLstTB4EOYRollDataTable; any other table type throws
            ' InvalidCastException here.
            Me.tablepLorvoVexDailyTrialBalanceMstGetLstTB4EOYRoll = CType(Me.Table,pLorvoVexDailyTrialBalanceMstGetLstTB4EOYRollDataTable)
        End Sub
        
        <DebuggerNonUserCodeAttribute(),  _
         CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property qFundCode() As String
            Get
                ' Unlike the other getters there is no Try here, so a DBNull qFundCode surfaces as
                ' a plain InvalidCastException rather than StrongTypingException.
                Return CType(Me(Me.tablepLorvoVexDailyTrialBalanceMstGetLstTB4EOYRoll.qFundCodeColumn),String)
            End Get
            Set
                ' Stores the fund code through the indexer, subject to the column's own type and
                ' constraint checks.
                Me(Me.tablepLorvoVexDailyTrialBalanceMstGetLstTB4EOYRoll.qFundCodeColumn) = value
            End Set
        End Property
        
        <DebuggerNonUserCodeAttribute(),  _
         CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property LastTB() As Date
            Get
                Try 
                    ' Unboxes LastTB as Date; on DBNull the Catch rethrows as
                    ' StrongTypingException with the cast error as inner exception.
                    Return CType(Me(Me.tablepLorvoVexDailyTrialBalanceMstGetLstTB4EOYRoll.LastTBColumn),Date)
                Catch e As InvalidCastException
                    ' The two literals joined by & form one message naming the full table, split
                    ' only to keep the line short.
                    Throw New StrongTypingException("The value for column 'LastTB' in table 'pLorvoVexDailyTrialBalanceMstGetLstTB4EOYR"& _ 
                            "oll' is DBNull.", e)
                End Try
            End Get
            Set
                ' Writes a Date into LastTB; use SetLastTBNull to mark it absent.
                Me(Me.tablepLorvoVexDailyTrialBalanceMstGetLstTB4EOYRoll.LastTBColumn) = value
            End Set
        End Property
        
        <DebuggerNonUserCodeAttribute(),  _
         CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function IsLastTBNull() As Boolean
            ' Callers check this before reading LastTB, since a DBNull cell makes the getter
            ' throw.
            Return Me.IsNull(Me.tablepLorvoVexDailyTrialBalanceMstGetLstTB4EOYRoll.LastTBColumn)
        End Function
        
        <DebuggerNonUserCodeAttribute(),  _
         CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub SetLastTBNull()
            ' Writes DBNull.Value into LastTB, so IsLastTBNull then returns True.
            Me(Me.tablepLorvoVexDailyTrialBalanceMstGetLstTB4EOYRoll.LastTBColumn) = System.Convert.DBNull
        End Sub
        
    End Class
    
    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    Partial Public Class pLorvoVexSettlementTrnSelectTotRoundingAdjRow
        Inherits DataRow
        
        ''' <summary>
        ''' Friend constructor: the owning table supplies the DataRowBuilder when it creates a row.
        ''' </summary>
        <DebuggerNonUserCodeAttribute(),  _
         CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Friend Sub New(ByVal rb As DataRowBuilder)
            MyBase.New(rb)
            ' The cast ties the row to pLorvoVexSettlementTrnSelectTotRoundingAdjDataTable. A builder
            ' from another table throws InvalidCastException.
            Me.tablepLorvoVexSettlementTrnSelectTotRoundingAdj = CType(Me.Table,pLorvoVexSettlementTrnSelectTotRoundingAdjDataTable)
        End Sub
        
        <DebuggerNonUserCodeAttribute(),  _
         CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property qFundCode() As String
            Get
                ' No Try block: a DBNull qFundCode raises InvalidCastException directly to the
                ' caller.
                Return CType(Me(Me.tablepLorvoVexSettlementTrnSelectTotRoundingAdj.qFundCodeColumn),String)
            End Get
            Set
                Me(Me.tablepLorvoVexSettlementTrnSelectTotRoundingAdj.qFundCodeColumn) = value
            End Set
        End Property
        
        <DebuggerNonUserCodeAttribute(),  _
         CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property SettleGL() As String
            Get
                ' Same as qFundCode: a DBNull SettleGL escapes as a raw InvalidCastException.
                Return CType(Me(Me.tablepLorvoVexSettlementTrnSelectTotRoundingAdj.SettleGLColumn),String)
            End Get
            Set
                Me(Me.tablepLorvoVexSettlementTrnSelectTotRoundingAdj.SettleGLColumn) = value
            End Set
        End Property
        
        ''' <summary>
        ''' TotAdjustment is typed Decimal, unlike the Double amounts above, so values such as 0.01
        ''' are held exactly rather than as binary fractions.
        ''' </summary>
        <DebuggerNonUserCodeAttribute(),  _
         CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property TotAdjustment() As Decimal
            Get
                Try 
                    ' Unboxes the cell as Decimal. For example, a stored -0.03 reads back as
                    ' -0.03, while a DBNull cell leads to StrongTypingException.
                    Return CType(Me(Me.tablepLorvoVexSettlementTrnSelectTotRoundingAdj.TotAdjustmentColumn),Decimal)
                Catch e As InvalidCastException
                    ' The two joined literals make one message naming the full table; the original
                    ' cast error is kept as the inner exception.
                    Throw New StrongTypingException("The value for column 'TotAdjustment' in table 'pLorvoVexSettlementTrnSelectTotRoun"& _ 
                            "dingAdj' is DBNull.", e)
                End Try
            End Get
            Set
                ' Stores the Decimal through the indexer. A Double assigned here is converted by
                ' the column's type rules, not by this property.
                Me(Me.tablepLorvoVexSettlementTrnSelectTotRoundingAdj.TotAdjustmentColumn) = value
            End Set
        End Property
        
        <DebuggerNonUserCodeAttribute(),  _
         CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function IsTotAdjustmentNull() As Boolean
            ' Returns True when TotAdjustment holds DBNull, the case in which the getter above
            ' throws.
            Return Me.IsNull(Me.tablepLorvoVexSettlementTrnSelectTotRoundingAdj.TotAdjustmentColumn)
        End Function
        
    End Class
    
End Class
End Namespace
