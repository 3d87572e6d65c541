' Typed accessors over System.Data rows for two tables. The first table splits service and GST fee
' amounts and has general-ledger fields. The second is a payee record linked to fund tagging rows
' and to payment transaction rows. Each property reads or writes one column through the DataRow
' indexer, finding the column through the table object the row holds, so every access needs that
' table reference to be set when the row is built. On the fee row, getters turn a failed
' conversion into StrongTypingException, and paired Is...Null and Set...Null methods let callers
' test and clear a column. On the payee row, getters cast with no wrapper, and two navigation
' functions look up a named relation and return matching child rows as a typed array, or an empty
' one.
Option Strict Off
Option Explicit On

Imports System
Imports System.Data
Imports System.Xml.Serialization


Namespace RS_CALSAVORateRef
    
    Partial Public Class DsProGenGST
        Inherits Global.System.Data.DataSet
        
        Partial Public Class spSplitServNGSTFeeRow
            Inherits Global.System.Data.DataRow
            
            ''' <summary>
            ''' Integer view of the GSTPmtFlag column. Reading it while the column holds DBNull
            ''' fails, so call IsGSTPmtFlagNull first when the value may be missing.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Property GSTPmtFlag() As Integer
                Get
                    ' The Try covers only the conversion. For an empty column the DataRow indexer
                    ' returns DBNull.Value, CType to Integer rejects it with InvalidCastException,
                    ' and the Catch below turns that into a StrongTypingException.
                    Try 
                        ' The column is reached through the DataColumn object exposed by the
                        ' table, not by a name string, so no name lookup happens on each read.
                        Return CType(Me(Me.tablespSplitServNGSTFee.GSTPmtFlagColumn),Integer)
                    Catch e As Global.System.InvalidCastException
                        ' Any InvalidCastException from the conversion is reported with this
                        ' DBNull message. The original exception becomes the InnerException, so
                        ' the real cause can still be seen.
                        Throw New Global.System.Data.StrongTypingException("The value for column 'GSTPmtFlag' in table 'spSplitServNGSTFee' is DBNull.", e)
                    End Try
                End Get
                Set
                    ' The DataRow indexer does the checking here: it converts the value to the
                    ' column's DataType, applies the column's constraints and raises
                    ' ColumnChanging and ColumnChanged. Assigning a number never makes the column
                    ' null; SetGSTPmtFlagNull does that.
                    Me(Me.tablespSplitServNGSTFee.GSTPmtFlagColumn) = value
                End Set
            End Property
            
            ''' <summary>
            ''' Date view of KeyInDate. It uses the same DBNull-to-StrongTypingException path as the
            ''' other getters on this row.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Property KeyInDate() As Date
                Get
                    Try 
                        ' Date is a structure and cannot hold Nothing, so an empty column cannot
                        ' come back as a default date. The cast fails and the caller gets the
                        ' exception instead.
                        Return CType(Me(Me.tablespSplitServNGSTFee.KeyInDateColumn),Date)
                    Catch e As Global.System.InvalidCastException
                        Throw New Global.System.Data.StrongTypingException("The value for column 'KeyInDate' in table 'spSplitServNGSTFee' is DBNull.", e)
                    End Try
                End Get
                Set
                    ' Because the parameter is a Date structure, this setter can never store
                    ' DBNull. SetKeyInDateNull is the only way on this row to empty the column
                    ' again.
                    Me(Me.tablespSplitServNGSTFee.KeyInDateColumn) = value
                End Set
            End Property
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Property KeyInBy() As String
                Get
                    Try 
                        ' A DBNull column does not come back as Nothing or an empty string. The
                        ' Visual Basic conversion from DBNull to String throws, so check
                        ' IsKeyInByNull for rows where the column was never filled.
                        Return CType(Me(Me.tablespSplitServNGSTFee.KeyInByColumn),String)
                    Catch e As Global.System.InvalidCastException
                        Throw New Global.System.Data.StrongTypingException("The value for column 'KeyInBy' in table 'spSplitServNGSTFee' is DBNull.", e)
                    End Try
                End Get
                Set
                    ' This setter only writes the string it is given. To store a database null,
                    ' call SetKeyInByNull instead.
                    Me(Me.tablespSplitServNGSTFee.KeyInByColumn) = value
                End Set
            End Property
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Property GSTRate() As Integer
                Get
                    Try 
                        ' The rate is exposed as a whole-number Integer, and this getter does no
                        ' scaling of it; the caller sees exactly what the column stores.
                        Return CType(Me(Me.tablespSplitServNGSTFee.GSTRateColumn),Integer)
                    Catch e As Global.System.InvalidCastException
                        Throw New Global.System.Data.StrongTypingException("The value for column 'GSTRate' in table 'spSplitServNGSTFee' is DBNull.", e)
                    End Try
                End Get
                Set
                    ' The setter takes an Integer, so a caller with a fractional rate has to
                    ' convert it before assigning; the DataRow then applies the column's own type
                    ' conversion.
                    Me(Me.tablespSplitServNGSTFee.GSTRateColumn) = value
                End Set
            End Property
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Property TotalAmt() As Decimal
                Get
                    Try 
                        ' Amounts are read as Decimal, which keeps base-10 fractions exact: 10.10
                        ' plus 0.20 gives exactly 10.30, where Double arithmetic could drift.
                        Return CType(Me(Me.tablespSplitServNGSTFee.TotalAmtColumn),Decimal)
                    Catch e As Global.System.InvalidCastException
                        Throw New Global.System.Data.StrongTypingException("The value for column 'TotalAmt' in table 'spSplitServNGSTFee' is DBNull.", e)
                    End Try
                End Get
                Set
                    ' Nothing in these accessors derives TotalAmt from ServAmt and GSTAmt. Code
                    ' that changes one of the three amounts must update the others itself if they
                    ' are meant to agree.
                    Me(Me.tablespSplitServNGSTFee.TotalAmtColumn) = value
                End Set
            End Property
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Property TaxCode() As String
                Get
                    Try 
                        ' TaxCode is returned as stored, with no trimming or case change. Compare
                        ' it exactly as the column holds it.
                        Return CType(Me(Me.tablespSplitServNGSTFee.TaxCodeColumn),String)
                    Catch e As Global.System.InvalidCastException
                        Throw New Global.System.Data.StrongTypingException("The value for column 'TaxCode' in table 'spSplitServNGSTFee' is DBNull.", e)
                    End Try
                End Get
                Set
                    ' The column's MaxLength, if set, is enforced by the DataRow when the value is
                    ' assigned, not by this property.
                    Me(Me.tablespSplitServNGSTFee.TaxCodeColumn) = value
                End Set
            End Property
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Property qCPCode() As String
                Get
                    Try 
                        ' qCPCode follows the same read rule as the other string columns on this
                        ' row: DBNull throws StrongTypingException rather than giving an empty
                        ' string.
                        Return CType(Me(Me.tablespSplitServNGSTFee.qCPCodeColumn),String)
                    Catch e As Global.System.InvalidCastException
                        Throw New Global.System.Data.StrongTypingException("The value for column 'qCPCode' in table 'spSplitServNGSTFee' is DBNull.", e)
                    End Try
                End Get
                Set
                    Me(Me.tablespSplitServNGSTFee.qCPCodeColumn) = value
                End Set
            End Property
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Property ServAmt() As Decimal
                Get
                    Try 
                        ' ServAmt is read as Decimal like TotalAmt and GSTAmt. A DBNull here
                        ' throws, so a missing service amount is never read as zero.
                        Return CType(Me(Me.tablespSplitServNGSTFee.ServAmtColumn),Decimal)
                    Catch e As Global.System.InvalidCastException
                        Throw New Global.System.Data.StrongTypingException("The value for column 'ServAmt' in table 'spSplitServNGSTFee' is DBNull.", e)
                    End Try
                End Get
                Set
                    ' Writing ServAmt leaves GSTAmt and TotalAmt unchanged; this row keeps no link
                    ' between the three amount columns.
                    Me(Me.tablespSplitServNGSTFee.ServAmtColumn) = value
                End Set
            End Property
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Property GSTAmt() As Decimal
                Get
                    Try 
                        ' GSTAmt is read on its own; none of these getters compute it from GSTRate
                        ' and ServAmt, so a stale value stays stale until a caller writes a new
                        ' one.
                        Return CType(Me(Me.tablespSplitServNGSTFee.GSTAmtColumn),Decimal)
                    Catch e As Global.System.InvalidCastException
                        Throw New Global.System.Data.StrongTypingException("The value for column 'GSTAmt' in table 'spSplitServNGSTFee' is DBNull.", e)
                    End Try
                End Get
                Set
                    ' Like the other setters, this records a change on the row, so the row's
                    ' RowState moves from Unchanged to Modified when it was already accepted.
                    Me(Me.tablespSplitServNGSTFee.GSTAmtColumn) = value
                End Set
            End Property
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Property CPGSTNo() As String
                Get
                    Try 
                        ' CPGSTNo is a free string here; the getter does no format check, only the
                        ' DBNull conversion check.
                        Return CType(Me(Me.tablespSplitServNGSTFee.CPGSTNoColumn),String)
                    Catch e As Global.System.InvalidCastException
                        Throw New Global.System.Data.StrongTypingException("The value for column 'CPGSTNo' in table 'spSplitServNGSTFee' is DBNull.", e)
                    End Try
                End Get
                Set
                    Me(Me.tablespSplitServNGSTFee.CPGSTNoColumn) = value
                End Set
            End Property
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Property JournalFlag() As Integer
                Get
                    Try 
                        ' JournalFlag is read as an Integer flag; the getter does not limit its
                        ' range, so any integer the column holds is returned.
                        Return CType(Me(Me.tablespSplitServNGSTFee.JournalFlagColumn),Integer)
                    Catch e As Global.System.InvalidCastException
                        Throw New Global.System.Data.StrongTypingException("The value for column 'JournalFlag' in table 'spSplitServNGSTFee' is DBNull.", e)
                    End Try
                End Get
                Set
                    ' Assigning any Integer is accepted by this property; what counts as a valid
                    ' flag is left to the column and to the callers.
                    Me(Me.tablespSplitServNGSTFee.JournalFlagColumn) = value
                End Set
            End Property
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Function IsqSplitGLNull() As Boolean
                ' Returns True when qSplitGL holds DBNull. DataRow.IsNull checks the row's default
                ' version of the column.
                Return Me.IsNull(Me.tablespSplitServNGSTFee.qSplitGLColumn)
            End Function
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Sub SetqSplitGLNull()
                ' Convert.DBNull is the same object as DBNull.Value, so this empties the column. A
                ' column with AllowDBNull set to False will not accept it.
                Me(Me.tablespSplitServNGSTFee.qSplitGLColumn) = Global.System.Convert.DBNull
            End Sub
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Function IsqPaymentTypeNull() As Boolean
                ' Returns True when qPaymentType holds DBNull; use it before reading that column
                ' as a typed value.
                Return Me.IsNull(Me.tablespSplitServNGSTFee.qPaymentTypeColumn)
            End Function
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Sub SetqPaymentTypeNull()
                ' Clears qPaymentType to DBNull. Afterwards IsqPaymentTypeNull returns True until
                ' a value is written again.
                Me(Me.tablespSplitServNGSTFee.qPaymentTypeColumn) = Global.System.Convert.DBNull
            End Sub
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Function IsDescriptionNull() As Boolean
                ' Description may legitimately be empty, and this is how a caller tells a database
                ' null apart from a stored empty string.
                Return Me.IsNull(Me.tablespSplitServNGSTFee.DescriptionColumn)
            End Function
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Sub SetDescriptionNull()
                ' Storing DBNull differs from storing an empty string: after this call
                ' IsDescriptionNull returns True, and after writing "" it would return False.
                Me(Me.tablespSplitServNGSTFee.DescriptionColumn) = Global.System.Convert.DBNull
            End Sub
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Function IsSplitDrGLNull() As Boolean
                ' SplitDrGL and SplitCrGL are checked and cleared independently; clearing one does
                ' not touch the other.
                Return Me.IsNull(Me.tablespSplitServNGSTFee.SplitDrGLColumn)
            End Function
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Sub SetSplitDrGLNull()
                ' Only the SplitDrGL column is cleared; any balancing column has to be handled by
                ' the caller.
                Me(Me.tablespSplitServNGSTFee.SplitDrGLColumn) = Global.System.Convert.DBNull
            End Sub
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Function IsSplitCrGLNull() As Boolean
                ' Returns True when SplitCrGL holds DBNull, on the same DataRow.IsNull basis as
                ' the other checks.
                Return Me.IsNull(Me.tablespSplitServNGSTFee.SplitCrGLColumn)
            End Function
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Sub SetSplitCrGLNull()
                ' Clears SplitCrGL to DBNull without changing SplitDrGL.
                Me(Me.tablespSplitServNGSTFee.SplitCrGLColumn) = Global.System.Convert.DBNull
            End Sub
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Function IsServDrGLNull() As Boolean
                ' ServDrGL is tested on its own; a True here says nothing about ServCrGL.
                Return Me.IsNull(Me.tablespSplitServNGSTFee.ServDrGLColumn)
            End Function
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Sub SetServDrGLNull()
                ' Empties ServDrGL. The change is recorded on the row like any other column edit.
                Me(Me.tablespSplitServNGSTFee.ServDrGLColumn) = Global.System.Convert.DBNull
            End Sub
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Function IsServCrGLNull() As Boolean
                ' Returns True when ServCrGL holds DBNull.
                Return Me.IsNull(Me.tablespSplitServNGSTFee.ServCrGLColumn)
            End Function
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Sub SetServCrGLNull()
                ' Empties ServCrGL to DBNull; ServDrGL keeps its value.
                Me(Me.tablespSplitServNGSTFee.ServCrGLColumn) = Global.System.Convert.DBNull
            End Sub
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Function IsGSTDrGLNull() As Boolean
                ' GSTDrGL and GSTCrGL form a separate pair from the service columns, each with its
                ' own null check.
                Return Me.IsNull(Me.tablespSplitServNGSTFee.GSTDrGLColumn)
            End Function
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Sub SetGSTDrGLNull()
                ' Clears GSTDrGL to DBNull. GSTCrGL is not affected.
                Me(Me.tablespSplitServNGSTFee.GSTDrGLColumn) = Global.System.Convert.DBNull
            End Sub
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Function IsGSTCrGLNull() As Boolean
                ' Returns True when GSTCrGL holds DBNull.
                Return Me.IsNull(Me.tablespSplitServNGSTFee.GSTCrGLColumn)
            End Function
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Sub SetGSTCrGLNull()
                ' Empties GSTCrGL; the paired GSTDrGL column keeps its value.
                Me(Me.tablespSplitServNGSTFee.GSTCrGLColumn) = Global.System.Convert.DBNull
            End Sub
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Function IsGSTPmtFlagNull() As Boolean
                ' This is the guard for the GSTPmtFlag getter: it returns True in exactly the case
                ' where that getter would throw StrongTypingException on DBNull.
                Return Me.IsNull(Me.tablespSplitServNGSTFee.GSTPmtFlagColumn)
            End Function
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Sub SetGSTPmtFlagNull()
                ' After this call IsGSTPmtFlagNull returns True, and reading GSTPmtFlag throws
                ' until a number is assigned again.
                Me(Me.tablespSplitServNGSTFee.GSTPmtFlagColumn) = Global.System.Convert.DBNull
            End Sub
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Function IsKeyInDateNull() As Boolean
                ' Check this before reading KeyInDate, since that getter cannot return a
                ' placeholder date for an empty column.
                Return Me.IsNull(Me.tablespSplitServNGSTFee.KeyInDateColumn)
            End Function
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Sub SetKeyInDateNull()
                ' The only way to empty KeyInDate from this row, because the typed setter takes a
                ' Date that cannot be null.
                Me(Me.tablespSplitServNGSTFee.KeyInDateColumn) = Global.System.Convert.DBNull
            End Sub
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Function IsKeyInByNull() As Boolean
                ' Returns True when KeyInBy holds DBNull, which the KeyInBy getter would otherwise
                ' report as an exception.
                Return Me.IsNull(Me.tablespSplitServNGSTFee.KeyInByColumn)
            End Function
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Sub SetKeyInByNull()
                ' Clears KeyInBy; reading KeyInBy afterwards throws StrongTypingException.
                Me(Me.tablespSplitServNGSTFee.KeyInByColumn) = Global.System.Convert.DBNull
            End Sub
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Function IsGSTRateNull() As Boolean
                ' Returns True when GSTRate holds DBNull. A stored rate of 0 returns False here,
                ' so zero and missing stay distinct.
                Return Me.IsNull(Me.tablespSplitServNGSTFee.GSTRateColumn)
            End Function
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Sub SetGSTRateNull()
                ' Clears GSTRate to DBNull. This is different from writing 0, which the getter
                ' would return normally.
                Me(Me.tablespSplitServNGSTFee.GSTRateColumn) = Global.System.Convert.DBNull
            End Sub
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Function IsTotalAmtNull() As Boolean
                ' Returns True only for DBNull. A TotalAmt of 0.00 is a real value and returns
                ' False.
                Return Me.IsNull(Me.tablespSplitServNGSTFee.TotalAmtColumn)
            End Function
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Sub SetTotalAmtNull()
                ' Clears TotalAmt; ServAmt and GSTAmt keep whatever they held.
                Me(Me.tablespSplitServNGSTFee.TotalAmtColumn) = Global.System.Convert.DBNull
            End Sub
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Function IsTaxCodeNull() As Boolean
                ' Returns True when TaxCode holds DBNull, not when it holds an empty string.
                Return Me.IsNull(Me.tablespSplitServNGSTFee.TaxCodeColumn)
            End Function
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Sub SetTaxCodeNull()
                ' Clears TaxCode to DBNull.
                Me(Me.tablespSplitServNGSTFee.TaxCodeColumn) = Global.System.Convert.DBNull
            End Sub
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Function IsqCPCodeNull() As Boolean
                ' Returns True when qCPCode holds DBNull.
                Return Me.IsNull(Me.tablespSplitServNGSTFee.qCPCodeColumn)
            End Function
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Sub SetqCPCodeNull()
                ' Clears qCPCode to DBNull; reading qCPCode afterwards throws.
                Me(Me.tablespSplitServNGSTFee.qCPCodeColumn) = Global.System.Convert.DBNull
            End Sub
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Function IsServAmtNull() As Boolean
                ' Lets a caller tell a missing ServAmt from a zero one before reading it as
                ' Decimal.
                Return Me.IsNull(Me.tablespSplitServNGSTFee.ServAmtColumn)
            End Function
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Sub SetServAmtNull()
                ' Empties ServAmt without recalculating any other amount column.
                Me(Me.tablespSplitServNGSTFee.ServAmtColumn) = Global.System.Convert.DBNull
            End Sub
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Function IsGSTAmtNull() As Boolean
                ' Returns True when GSTAmt holds DBNull; a GSTAmt of 0 returns False.
                Return Me.IsNull(Me.tablespSplitServNGSTFee.GSTAmtColumn)
            End Function
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Sub SetGSTAmtNull()
                ' Clears GSTAmt to DBNull; TotalAmt is not adjusted.
                Me(Me.tablespSplitServNGSTFee.GSTAmtColumn) = Global.System.Convert.DBNull
            End Sub
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Function IsCPGSTNoNull() As Boolean
                ' Returns True when CPGSTNo holds DBNull.
                Return Me.IsNull(Me.tablespSplitServNGSTFee.CPGSTNoColumn)
            End Function
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Sub SetCPGSTNoNull()
                ' Clears CPGSTNo to DBNull.
                Me(Me.tablespSplitServNGSTFee.CPGSTNoColumn) = Global.System.Convert.DBNull
            End Sub
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Function IsJournalFlagNull() As Boolean
                ' Returns True when JournalFlag holds DBNull, in which case the JournalFlag getter
                ' would throw.
                Return Me.IsNull(Me.tablespSplitServNGSTFee.JournalFlagColumn)
            End Function
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Sub SetJournalFlagNull()
                ' Clears JournalFlag to DBNull; this differs from setting the flag to 0.
                Me(Me.tablespSplitServNGSTFee.JournalFlagColumn) = Global.System.Convert.DBNull
            End Sub
        End Class
        
        '''<summary>
        '''Represents strongly named DataRow class.
        '''</summary>
        Public Class aaDORDAVIOExpPayeeCalsavoRow
            Inherits Global.System.Data.DataRow
            
            ''' <summary>
            ''' Every accessor on this row finds its column through this field, so it must be
            ''' assigned in the constructor before any property or navigation method is used.
            ''' </summary>
            Private tableaaDORDAVIOExpPayeeCalsavo As aaDORDAVIOExpPayeeCalsavoDataTable
            
            ''' <summary>
            ''' The constructor is Friend and takes a DataRowBuilder, so rows are created by the
            ''' table, not by callers. The CType throws InvalidCastException if the builder's table
            ''' is not an aaDORDAVIOExpPayeeCalsavoDataTable.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
                ' The base constructor binds the row to the builder's table, so Me.Table is
                ' already set when the next line reads it.
                MyBase.New(rb)
                Me.tableaaDORDAVIOExpPayeeCalsavo = CType(Me.Table,aaDORDAVIOExpPayeeCalsavoDataTable)
            End Sub
            
            ''' <summary>
            ''' These getters have no Try/Catch, unlike the fee row. A DBNull value surfaces as the
            ''' raw InvalidCastException from CType, not as StrongTypingException, and this class
            ''' has no Is...Null helpers for its columns.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Property qPayeeCode() As String
                Get
                    ' The payee code is returned as stored. When it is the parent key of the
                    ' relations below, changing it through the setter affects which child rows
                    ' GetChildRows matches.
                    Return CType(Me(Me.tableaaDORDAVIOExpPayeeCalsavo.qPayeeCodeColumn),String)
                End Get
                Set
                    Me(Me.tableaaDORDAVIOExpPayeeCalsavo.qPayeeCodeColumn) = value
                End Set
            End Property
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Property PayeeName() As String
                Get
                    ' PayeeName is read with a plain CType; an empty column throws
                    ' InvalidCastException here.
                    Return CType(Me(Me.tableaaDORDAVIOExpPayeeCalsavo.PayeeNameColumn),String)
                End Get
                Set
                    Me(Me.tableaaDORDAVIOExpPayeeCalsavo.PayeeNameColumn) = value
                End Set
            End Property
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Property BRN_ICNo() As String
                Get
                    ' BRN_ICNo is held as a string, so leading zeros and separators are kept
                    ' exactly as stored.
                    Return CType(Me(Me.tableaaDORDAVIOExpPayeeCalsavo.BRN_ICNoColumn),String)
                End Get
                Set
                    Me(Me.tableaaDORDAVIOExpPayeeCalsavo.BRN_ICNoColumn) = value
                End Set
            End Property
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Property PayeeBankAccNo() As String
                Get
                    ' The account number is a string rather than a number, which keeps leading
                    ' zeros; no format check is made here.
                    Return CType(Me(Me.tableaaDORDAVIOExpPayeeCalsavo.PayeeBankAccNoColumn),String)
                End Get
                Set
                    Me(Me.tableaaDORDAVIOExpPayeeCalsavo.PayeeBankAccNoColumn) = value
                End Set
            End Property
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Property PayeeBankAccName() As String
                Get
                    Return CType(Me(Me.tableaaDORDAVIOExpPayeeCalsavo.PayeeBankAccNameColumn),String)
                End Get
                Set
                    Me(Me.tableaaDORDAVIOExpPayeeCalsavo.PayeeBankAccNameColumn) = value
                End Set
            End Property
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Property PayeeBankCPCode() As String
                Get
                    ' PayeeBankCPCode is returned unchanged; any lookup against other code columns
                    ' is up to the caller.
                    Return CType(Me(Me.tableaaDORDAVIOExpPayeeCalsavo.PayeeBankCPCodeColumn),String)
                End Get
                Set
                    Me(Me.tableaaDORDAVIOExpPayeeCalsavo.PayeeBankCPCodeColumn) = value
                End Set
            End Property
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Property Email() As String
                Get
                    ' Email is plain text like the other payee fields; neither getter nor setter
                    ' checks its format, only what the column itself enforces.
                    Return CType(Me(Me.tableaaDORDAVIOExpPayeeCalsavo.EmailColumn),String)
                End Get
                Set
                    Me(Me.tableaaDORDAVIOExpPayeeCalsavo.EmailColumn) = value
                End Set
            End Property
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Property KeyInDate() As Date
                Get
                    ' A DBNull KeyInDate makes CType to Date throw InvalidCastException directly,
                    ' with no wrapping message.
                    Return CType(Me(Me.tableaaDORDAVIOExpPayeeCalsavo.KeyInDateColumn),Date)
                End Get
                Set
                    Me(Me.tableaaDORDAVIOExpPayeeCalsavo.KeyInDateColumn) = value
                End Set
            End Property
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Property KeyInBy() As String
                Get
                    ' KeyInBy on the payee row has no null guard, unlike the fee row's KeyInBy
                    ' with its IsKeyInByNull.
                    Return CType(Me(Me.tableaaDORDAVIOExpPayeeCalsavo.KeyInByColumn),String)
                End Get
                Set
                    Me(Me.tableaaDORDAVIOExpPayeeCalsavo.KeyInByColumn) = value
                End Set
            End Property
            
            ''' <summary>
            ''' Returns the fund tagging rows whose foreign key values match this payee's key,
            ''' through a relation looked up by name on the payee table.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Function GetaaDORDAVIOExpFundPayeeTaggingCalsavoRows() As aaDORDAVIOExpFundPayeeTaggingCalsavoRow()
                ' The relation is found by its name string. If no relation with that name is in
                ' ChildRelations, the indexer returns Nothing and the method returns an empty
                ' array instead of throwing.
                If (Me.Table.ChildRelations("FK_aaDORDAVIOExpFundPayeeTaggingCalsavo_aaDORDAVIOExpPayeeCalsavo") Is Nothing) Then
                    ' The upper bound of -1 gives a zero-element array, so a caller can loop over
                    ' the result with no Nothing check.
                    Return New aaDORDAVIOExpFundPayeeTaggingCalsavoRow(-1) {}
                Else
                    ' GetChildRows returns DataRow(). The cast succeeds only when the child table
                    ' produces typed aaDORDAVIOExpFundPayeeTaggingCalsavoRow rows, and a plain DataTable
                    ' under this relation name would make it throw InvalidCastException.
                    Return CType(MyBase.GetChildRows(Me.Table.ChildRelations("FK_aaDORDAVIOExpFundPayeeTaggingCalsavo_aaDORDAVIOExpPayeeCalsavo")),aaDORDAVIOExpFundPayeeTaggingCalsavoRow())
                End If
            End Function
            
            ''' <summary>
            ''' Returns the payment transaction rows that point at this payee, or an empty array
            ''' when the relation is not registered.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Function GetLorvoVexExpPaymentTrnRows() As LorvoVexExpPaymentTrnRow()
                ' The name is looked up twice per call, once here and once in the Else branch, so
                ' each call does two searches of ChildRelations.
                If (Me.Table.ChildRelations("FK_LorvoVexExpPaymentTrn_aaDORDAVIOExpPayeeCalsavo") Is Nothing) Then
                    ' For a payee with no relation defined this returns a zero-length array. For a
                    ' payee with two matching transaction rows it returns a two-element array.
                    Return New LorvoVexExpPaymentTrnRow(-1) {}
                Else
                    ' The cast to LorvoVexExpPaymentTrnRow() depends on the child table creating
                    ' typed rows. An untyped child table under this relation name would throw
                    ' InvalidCastException here.
                    Return CType(MyBase.GetChildRows(Me.Table.ChildRelations("FK_LorvoVexExpPaymentTrn_aaDORDAVIOExpPayeeCalsavo")),LorvoVexExpPaymentTrnRow())
                End If
            End Function
        End Class
        
        '''<summary>
        '''Represents strongly named DataRow class.
        '''</summary>
        Partial Public Class aaDORDAVIOExpFundPayeeTaggingCalsavoRow
            Inherits Global.System.Data.DataRow
            
            ''' <summary>
            ''' Typed table for a fund tag row. These rows are what
            ''' GetaaDORDAVIOExpFundPayeeTaggingCalsavoRows returns for a payee.
            ''' </summary>
            Private tableaaDORDAVIOExpFundPayeeTaggingCalsavo As aaDORDAVIOExpFundPayeeTaggingCalsavoDataTable
            
        End Class
        
    End Class
    
End Namespace
