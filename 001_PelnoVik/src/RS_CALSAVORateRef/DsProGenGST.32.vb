Option Strict Off
Option Explicit On

Imports System
Imports System.Data


Namespace RS_CALSAVORateRef
    
    Partial Public Class DsProGenGST
        Inherits System.Data.DataSet
        
        Partial Public Class sp_GenerateCreditNoteRow
            Inherits System.Data.DataRow
            
            ''' <summary>
            ''' DebuggerNonUserCode makes the debugger step over these accessors, so breakpoints
            ''' inside them are skipped while Just My Code is on. GeneratedCode marks the member as
            ''' output of the typed DataSet generator, which rewrites this file. Added members
            ''' belong in a separate Partial declaration of this class.
            ''' </summary>
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Property ClassCode() As String
                Get
                    ' Every getter in this class has the same shape: one indexed read, one CType
                    ' and one Catch. No shared helper sits behind them, so a change to how an
                    ' empty cell is handled has to be made in each property separately.
                    Try 
                        ' The cell is looked up by its DataColumn object rather than by name, so
                        ' no name lookup happens on each read. The read uses the row's current
                        ' version, so reading a deleted row throws before the cast runs.
                        Return CType(Me(Me.tablesp_GenerateCreditNote.ClassCodeColumn),String)
                    Catch e As System.InvalidCastException
                        ' CType throws InvalidCastException when the cell holds DBNull. This Catch
                        ' rethrows it as a StrongTypingException that names the column and table,
                        ' so a caller can see which field of the result was empty instead of
                        ' getting a bare cast failure. The cast failure stays attached as the
                        ' InnerException. Every getter below follows this same rule.
                        Throw New System.Data.StrongTypingException("The value for column 'ClassCode' in table 'sp_GenerateCreditNote' is DBNull.", e)
                    End Try
                End Get
                Set
                    ' Writing through the row indexer applies the column's schema (data type,
                    ' AllowDBNull, ReadOnly, MaxLength). It also raises ColumnChanging and
                    ' ColumnChanged on the table, so handlers on those events see every write
                    ' these setters make. Writing to a deleted row throws.
                    Me(Me.tablesp_GenerateCreditNote.ClassCodeColumn) = value
                End Set
            End Property
            
            ''' <summary>
            ''' GLCode is a String like ClassCode, so its getter either returns the cell's text or
            ''' throws. It never falls back to an empty string. A caller that wants an empty cell to
            ''' read as "" must test IsNull on GLCodeColumn first and choose the fallback itself.
            ''' </summary>
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Property GLCode() As String
                Get
                    ' Only InvalidCastException is caught here. Any other exception the indexer
                    ' raises, such as the one for a deleted row, reaches the caller unchanged and
                    ' without the column name that the StrongTypingException below would add.
                    Try 
                        ' CType from Object goes through Visual Basic's runtime conversion rather
                        ' than a plain type check. A number stored in the cell would therefore
                        ' come back as its text. Only a value that cannot be converted, DBNull
                        ' among them, lands in the Catch.
                        Return CType(Me(Me.tablesp_GenerateCreditNote.GLCodeColumn),String)
                    Catch e As System.InvalidCastException
                        ' The message text is fixed. It names the column and table but not the
                        ' row's position or key, so a caller looping over many rows has to track
                        ' for itself which row it was reading when this exception came out.
                        Throw New System.Data.StrongTypingException("The value for column 'GLCode' in table 'sp_GenerateCreditNote' is DBNull.", e)
                    End Try
                End Get
                Set
                    ' For a row already in a table, a write outside BeginEdit goes straight to the
                    ' current values. An Unchanged row becomes Modified and an Added row stays
                    ' Added. Inside BeginEdit the value waits as the proposed version until
                    ' EndEdit.
                    Me(Me.tablesp_GenerateCreditNote.GLCodeColumn) = value
                End Set
            End Property
            
            ''' <summary>
            ''' The property, its column and the name quoted in the message below all use the
            ''' spelling qFundCode. The exception text therefore matches the column name a caller
            ''' sees in the table schema.
            ''' </summary>
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Property qFundCode() As String
                Get
                    Try 
                        ' Reading without a version argument uses the row's default version.
                        ' During BeginEdit that is the proposed value, so a getter called right
                        ' after a setter on the same row returns the new value even before EndEdit
                        ' or AcceptChanges.
                        Return CType(Me(Me.tablesp_GenerateCreditNote.qFundCodeColumn),String)
                    Catch e As System.InvalidCastException
                        ' A failed read changes nothing: the cell and the row state stay as they
                        ' were. A caller can catch this exception, test IsNull on the column and
                        ' carry on with the same row.
                        Throw New System.Data.StrongTypingException("The value for column 'qFundCode' in table 'sp_GenerateCreditNote' is DBNull.", e)
                    End Try
                End Get
                Set
                    ' If the indexer rejects the value, through a schema rule or an exception
                    ' thrown by a ColumnChanging handler, the write does not happen and the cell
                    ' keeps its previous value.
                    Me(Me.tablesp_GenerateCreditNote.qFundCodeColumn) = value
                End Set
            End Property
            
            ''' <summary>
            ''' BillingStart and BillingEnd are two separate cells with separate getters. A caller
            ''' comparing them reads the row twice, and either read can throw on its own while the
            ''' other succeeds.
            ''' </summary>
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Property BillingStart() As Date
                Get
                    Try 
                        ' Date has no null value either, so an empty BillingStart throws instead
                        ' of returning Date.MinValue. No check in this class keeps BillingStart on
                        ' or before BillingEnd.
                        Return CType(Me(Me.tablesp_GenerateCreditNote.BillingStartColumn),Date)
                    Catch e As System.InvalidCastException
                        Throw New System.Data.StrongTypingException("The value for column 'BillingStart' in table 'sp_GenerateCreditNote' is DBNull.", e)
                    End Try
                End Get
                Set
                    ' Nothing assigned to a Date is Date.MinValue (1 January of year 1, midnight).
                    ' This setter therefore stores that date rather than DBNull. Use DBNull.Value
                    ' through the indexer to clear the cell.
                    Me(Me.tablesp_GenerateCreditNote.BillingStartColumn) = value
                End Set
            End Property
            
            ''' <summary>
            ''' For example, if BillingStart holds a date and BillingEnd is DBNull, reading
            ''' BillingStart succeeds and reading BillingEnd throws. Code that needs the whole
            ''' period should test both columns with IsNull before reading either one.
            ''' </summary>
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Property BillingEnd() As Date
                Get
                    Try 
                        ' BillingEnd is read with no bound check against BillingStart. A period
                        ' that ends before it starts reads back without error.
                        Return CType(Me(Me.tablesp_GenerateCreditNote.BillingEndColumn),Date)
                    Catch e As System.InvalidCastException
                        Throw New System.Data.StrongTypingException("The value for column 'BillingEnd' in table 'sp_GenerateCreditNote' is DBNull.", e)
                    End Try
                End Get
                Set
                    ' Setting BillingEnd leaves BillingStart untouched. Changing a period takes
                    ' two writes, each raising its own column events, so a ColumnChanged handler
                    ' running between them sees the new end next to the old start.
                    Me(Me.tablesp_GenerateCreditNote.BillingEndColumn) = value
                End Set
            End Property
            
            ''' <summary>
            ''' An empty string stored in the cell is a value, not DBNull, so it reads back as ""
            ''' without an exception. Only a cell holding DBNull reaches the Catch below.
            ''' </summary>
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Property Status() As String
                Get
                    Try 
                        ' Status is a String, but an empty cell still throws here. It does not
                        ' come back as an empty string or as Nothing.
                        Return CType(Me(Me.tablesp_GenerateCreditNote.StatusColumn),String)
                    Catch e As System.InvalidCastException
                        Throw New System.Data.StrongTypingException("The value for column 'Status' in table 'sp_GenerateCreditNote' is DBNull.", e)
                    End Try
                End Get
                Set
                    ' The setter accepts any text the column's schema allows. No list of permitted
                    ' status values is checked here.
                    Me(Me.tablesp_GenerateCreditNote.StatusColumn) = value
                End Set
            End Property
            
            ''' <summary>
            ''' ReturnMsg and ErrorNo are read from separate columns. Nothing in this class fills
            ''' one from the other or requires a message to accompany a nonzero ErrorNo.
            ''' </summary>
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Property ReturnMsg() As String
                Get
                    Try 
                        ' ReturnMsg follows the same rule: an empty cell throws a
                        ' StrongTypingException rather than returning an empty string.
                        Return CType(Me(Me.tablesp_GenerateCreditNote.ReturnMsgColumn),String)
                    Catch e As System.InvalidCastException
                        Throw New System.Data.StrongTypingException("The value for column 'ReturnMsg' in table 'sp_GenerateCreditNote' is DBNull.", e)
                    End Try
                End Get
                Set
                    Me(Me.tablesp_GenerateCreditNote.ReturnMsgColumn) = value
                End Set
            End Property
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Property ErrorNo() As Integer
                Get
                    Try 
                        ' ErrorNo is an Integer and cannot hold Nothing, so an empty cell throws
                        ' here rather than reading as 0. A real 0 and a missing value therefore
                        ' stay distinct. When the cell may be empty, test it with
                        ' IsNull(tablesp_GenerateCreditNote.ErrorNoColumn) before reading.
                        Return CType(Me(Me.tablesp_GenerateCreditNote.ErrorNoColumn),Integer)
                    Catch e As System.InvalidCastException
                        Throw New System.Data.StrongTypingException("The value for column 'ErrorNo' in table 'sp_GenerateCreditNote' is DBNull.", e)
                    End Try
                End Get
                Set
                    ' In Visual Basic, Nothing assigned to an Integer is 0, so this setter stores
                    ' 0 and never DBNull. To empty the cell, assign DBNull.Value through the row
                    ' indexer instead.
                    Me(Me.tablesp_GenerateCreditNote.ErrorNoColumn) = value
                End Set
            End Property
            
            ''' <summary>
            ''' SourceSystem, EntityCode and BranchCode are separate String cells, each returned as
            ''' stored with no trimming or case change. Leading or trailing spaces in the data reach
            ''' the caller as they are.
            ''' </summary>
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Property SourceSystem() As String
                Get
                    Try 
                        Return CType(Me(Me.tablesp_GenerateCreditNote.SourceSystemColumn),String)
                    Catch e As System.InvalidCastException
                        Throw New System.Data.StrongTypingException("The value for column 'SourceSystem' in table 'sp_GenerateCreditNote' is DBNull.", e)
                    End Try
                End Get
                Set
                    ' The setter stores exactly the string it is given. Case and whitespace are
                    ' kept, so "HQ" and "hq " stay different values to any later comparison.
                    Me(Me.tablesp_GenerateCreditNote.SourceSystemColumn) = value
                End Set
            End Property
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Property EntityCode() As String
                Get
                    Try 
                        Return CType(Me(Me.tablesp_GenerateCreditNote.EntityCodeColumn),String)
                    Catch e As System.InvalidCastException
                        Throw New System.Data.StrongTypingException("The value for column 'EntityCode' in table 'sp_GenerateCreditNote' is DBNull.", e)
                    End Try
                End Get
                Set
                    Me(Me.tablesp_GenerateCreditNote.EntityCodeColumn) = value
                End Set
            End Property
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Property BranchCode() As String
                Get
                    Try 
                        Return CType(Me(Me.tablesp_GenerateCreditNote.BranchCodeColumn),String)
                    Catch e As System.InvalidCastException
                        Throw New System.Data.StrongTypingException("The value for column 'BranchCode' in table 'sp_GenerateCreditNote' is DBNull.", e)
                    End Try
                End Get
                Set
                    Me(Me.tablesp_GenerateCreditNote.BranchCodeColumn) = value
                End Set
            End Property
            
            ''' <summary>
            ''' The flag is read as a plain Integer. A cell holding 2 reads as 2, because nothing in
            ''' this getter limits the value to 0 or 1.
            ''' </summary>
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Property EInvoiceFlag() As Integer
                Get
                    Try 
                        ' EInvoiceFlag is read as an Integer under the same DBNull rule, so an
                        ' empty flag is not taken as 0.
                        Return CType(Me(Me.tablesp_GenerateCreditNote.EInvoiceFlagColumn),Integer)
                    Catch e As System.InvalidCastException
                        Throw New System.Data.StrongTypingException("The value for column 'EInvoiceFlag' in table 'sp_GenerateCreditNote' is DBNull.", e)
                    End Try
                End Get
                Set
                    ' Any Integer is accepted here, for example 7 or -1. The only limits on the
                    ' flag are whatever the column's schema enforces.
                    Me(Me.tablesp_GenerateCreditNote.EInvoiceFlagColumn) = value
                End Set
            End Property
            
            ''' <summary>
            ''' ProductCode and TrnCode are independent String columns. Writing one does not change
            ''' the other, and no check here pairs a transaction code with a product.
            ''' </summary>
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Property ProductCode() As String
                Get
                    Try 
                        Return CType(Me(Me.tablesp_GenerateCreditNote.ProductCodeColumn),String)
                    Catch e As System.InvalidCastException
                        Throw New System.Data.StrongTypingException("The value for column 'ProductCode' in table 'sp_GenerateCreditNote' is DBNull.", e)
                    End Try
                End Get
                Set
                    Me(Me.tablesp_GenerateCreditNote.ProductCodeColumn) = value
                End Set
            End Property
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Property TrnCode() As String
                Get
                    Try 
                        Return CType(Me(Me.tablesp_GenerateCreditNote.TrnCodeColumn),String)
                    Catch e As System.InvalidCastException
                        Throw New System.Data.StrongTypingException("The value for column 'TrnCode' in table 'sp_GenerateCreditNote' is DBNull.", e)
                    End Try
                End Get
                Set
                    Me(Me.tablesp_GenerateCreditNote.TrnCodeColumn) = value
                End Set
            End Property
            
            ''' <summary>
            ''' UserID and KeyInBy are two different String columns. This class never copies one
            ''' into the other, so each must be set on its own if both are wanted.
            ''' </summary>
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Property UserID() As String
                Get
                    Try 
                        Return CType(Me(Me.tablesp_GenerateCreditNote.UserIDColumn),String)
                    Catch e As System.InvalidCastException
                        Throw New System.Data.StrongTypingException("The value for column 'UserID' in table 'sp_GenerateCreditNote' is DBNull.", e)
                    End Try
                End Get
                Set
                    Me(Me.tablesp_GenerateCreditNote.UserIDColumn) = value
                End Set
            End Property
            
            ''' <summary>
            ''' DefaultNo and DefaultNo1 through DefaultNo6 make seven String properties, each
            ''' backed by its own column and declared out of numeric order. Setting one leaves the
            ''' other six unchanged.
            ''' </summary>
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Property DefaultNo() As String
                Get
                    Try 
                        Return CType(Me(Me.tablesp_GenerateCreditNote.DefaultNoColumn),String)
                    Catch e As System.InvalidCastException
                        Throw New System.Data.StrongTypingException("The value for column 'DefaultNo' in table 'sp_GenerateCreditNote' is DBNull.", e)
                    End Try
                End Get
                Set
                    Me(Me.tablesp_GenerateCreditNote.DefaultNoColumn) = value
                End Set
            End Property
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Property DefaultDt() As Date
                Get
                    Try 
                        ' DefaultDt reads under the same Date rule as BillingStart. An empty cell
                        ' throws, and nothing here relates it to the billing period.
                        Return CType(Me(Me.tablesp_GenerateCreditNote.DefaultDtColumn),Date)
                    Catch e As System.InvalidCastException
                        Throw New System.Data.StrongTypingException("The value for column 'DefaultDt' in table 'sp_GenerateCreditNote' is DBNull.", e)
                    End Try
                End Get
                Set
                    ' Assigning DefaultDt leaves DefaultDt2 as it was. Each date has its own
                    ' column and raises its own change events.
                    Me(Me.tablesp_GenerateCreditNote.DefaultDtColumn) = value
                End Set
            End Property
            
            ''' <summary>
            ''' For example, a stored 12.50D reads back as 12.50D, and its ToString gives "12.50"
            ''' rather than "12.5", because Decimal keeps the scale of the value written.
            ''' </summary>
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Property DefaultAmt() As Decimal
                Get
                    Try 
                        ' The Decimal amount comes back exactly as stored, with no rounding or
                        ' scale applied. An empty DefaultAmt throws rather than reading as 0D.
                        Return CType(Me(Me.tablesp_GenerateCreditNote.DefaultAmtColumn),Decimal)
                    Catch e As System.InvalidCastException
                        Throw New System.Data.StrongTypingException("The value for column 'DefaultAmt' in table 'sp_GenerateCreditNote' is DBNull.", e)
                    End Try
                End Get
                Set
                    ' Nothing assigned to a Decimal is 0D, so clearing an amount through this
                    ' setter stores zero, not an empty cell.
                    Me(Me.tablesp_GenerateCreditNote.DefaultAmtColumn) = value
                End Set
            End Property
            
            ''' <summary>
            ''' DefaultNo2, DefaultDt2 and DefaultAmt2 use the same String, Date and Decimal types
            ''' as DefaultNo, DefaultDt and DefaultAmt. Each reads its own column, and nothing here
            ''' copies values from one set to the other.
            ''' </summary>
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Property DefaultNo2() As String
                Get
                    Try 
                        Return CType(Me(Me.tablesp_GenerateCreditNote.DefaultNo2Column),String)
                    Catch e As System.InvalidCastException
                        Throw New System.Data.StrongTypingException("The value for column 'DefaultNo2' in table 'sp_GenerateCreditNote' is DBNull.", e)
                    End Try
                End Get
                Set
                    Me(Me.tablesp_GenerateCreditNote.DefaultNo2Column) = value
                End Set
            End Property
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Property DefaultDt2() As Date
                Get
                    Try 
                        ' DefaultDt2 is read on its own. No check in this class ties it to
                        ' DefaultDt or to the billing dates.
                        Return CType(Me(Me.tablesp_GenerateCreditNote.DefaultDt2Column),Date)
                    Catch e As System.InvalidCastException
                        Throw New System.Data.StrongTypingException("The value for column 'DefaultDt2' in table 'sp_GenerateCreditNote' is DBNull.", e)
                    End Try
                End Get
                Set
                    Me(Me.tablesp_GenerateCreditNote.DefaultDt2Column) = value
                End Set
            End Property
            
            ''' <summary>
            ''' For example, if DefaultAmt holds 100.00D and DefaultAmt2 is DBNull, DefaultAmt reads
            ''' 100.00D while DefaultAmt2 throws. A caller adding the two must test
            ''' DefaultAmt2Column with IsNull first and decide what an empty amount counts as.
            ''' </summary>
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Property DefaultAmt2() As Decimal
                Get
                    Try 
                        ' DefaultAmt2 is independent of DefaultAmt. Nothing here sums them or
                        ' checks that they agree.
                        Return CType(Me(Me.tablesp_GenerateCreditNote.DefaultAmt2Column),Decimal)
                    Catch e As System.InvalidCastException
                        Throw New System.Data.StrongTypingException("The value for column 'DefaultAmt2' in table 'sp_GenerateCreditNote' is DBNull.", e)
                    End Try
                End Get
                Set
                    ' A Decimal written here keeps its full precision in the cell. Any rounding to
                    ' a currency scale has to happen before the value reaches this setter.
                    Me(Me.tablesp_GenerateCreditNote.DefaultAmt2Column) = value
                End Set
            End Property
            
            ''' <summary>
            ''' KeyInBy and KeyInDate are written by separate setters. Setting one never stamps the
            ''' other, so code recording who keyed an entry and when must assign both.
            ''' </summary>
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Property KeyInBy() As String
                Get
                    Try 
                        Return CType(Me(Me.tablesp_GenerateCreditNote.KeyInByColumn),String)
                    Catch e As System.InvalidCastException
                        Throw New System.Data.StrongTypingException("The value for column 'KeyInBy' in table 'sp_GenerateCreditNote' is DBNull.", e)
                    End Try
                End Get
                Set
                    Me(Me.tablesp_GenerateCreditNote.KeyInByColumn) = value
                End Set
            End Property
            
            ''' <summary>
            ''' Date.Today has a time of midnight, so a KeyInDate of the same day at 14:30 compares
            ''' greater than Date.Today. Compare KeyInDate.Date when only the day matters.
            ''' </summary>
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Property KeyInDate() As Date
                Get
                    Try 
                        ' KeyInDate holds whatever the cell contains, including its time of day.
                        ' This property does not truncate to the date or convert between time
                        ' zones.
                        Return CType(Me(Me.tablesp_GenerateCreditNote.KeyInDateColumn),Date)
                    Catch e As System.InvalidCastException
                        Throw New System.Data.StrongTypingException("The value for column 'KeyInDate' in table 'sp_GenerateCreditNote' is DBNull.", e)
                    End Try
                End Get
                Set
                    ' The setter stores the Date as given, time of day included. Passing Date.Now
                    ' and passing Date.Today for the same day store different values.
                    Me(Me.tablesp_GenerateCreditNote.KeyInDateColumn) = value
                End Set
            End Property
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Property DefaultNo1() As String
                Get
                    Try 
                        Return CType(Me(Me.tablesp_GenerateCreditNote.DefaultNo1Column),String)
                    Catch e As System.InvalidCastException
                        Throw New System.Data.StrongTypingException("The value for column 'DefaultNo1' in table 'sp_GenerateCreditNote' is DBNull.", e)
                    End Try
                End Get
                Set
                    Me(Me.tablesp_GenerateCreditNote.DefaultNo1Column) = value
                End Set
            End Property
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Property DefaultNo3() As String
                Get
                    Try 
                        Return CType(Me(Me.tablesp_GenerateCreditNote.DefaultNo3Column),String)
                    Catch e As System.InvalidCastException
                        Throw New System.Data.StrongTypingException("The value for column 'DefaultNo3' in table 'sp_GenerateCreditNote' is DBNull.", e)
                    End Try
                End Get
                Set
                    Me(Me.tablesp_GenerateCreditNote.DefaultNo3Column) = value
                End Set
            End Property
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Property DefaultNo4() As String
                Get
                    Try 
                        Return CType(Me(Me.tablesp_GenerateCreditNote.DefaultNo4Column),String)
                    Catch e As System.InvalidCastException
                        Throw New System.Data.StrongTypingException("The value for column 'DefaultNo4' in table 'sp_GenerateCreditNote' is DBNull.", e)
                    End Try
                End Get
                Set
                    Me(Me.tablesp_GenerateCreditNote.DefaultNo4Column) = value
                End Set
            End Property
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Property DefaultNo5() As String
                Get
                    Try 
                        Return CType(Me(Me.tablesp_GenerateCreditNote.DefaultNo5Column),String)
                    Catch e As System.InvalidCastException
                        Throw New System.Data.StrongTypingException("The value for column 'DefaultNo5' in table 'sp_GenerateCreditNote' is DBNull.", e)
                    End Try
                End Get
                Set
                    Me(Me.tablesp_GenerateCreditNote.DefaultNo5Column) = value
                End Set
            End Property
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Property DefaultNo6() As String
                Get
                    Try 
                        Return CType(Me(Me.tablesp_GenerateCreditNote.DefaultNo6Column),String)
                    Catch e As System.InvalidCastException
                        Throw New System.Data.StrongTypingException("The value for column 'DefaultNo6' in table 'sp_GenerateCreditNote' is DBNull.", e)
                    End Try
                End Get
                Set
                    Me(Me.tablesp_GenerateCreditNote.DefaultNo6Column) = value
                End Set
            End Property
            
            ''' <summary>
            ''' EInvoiceType2 begins a run of eight properties whose names end in 2 and run down to
            ''' BuyerCountry2. Each is a String read and written under the same DBNull rule as the
            ''' rest.
            ''' </summary>
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Property EInvoiceType2() As String
                Get
                    Try 
                        Return CType(Me(Me.tablesp_GenerateCreditNote.EInvoiceType2Column),String)
                    Catch e As System.InvalidCastException
                        Throw New System.Data.StrongTypingException("The value for column 'EInvoiceType2' in table 'sp_GenerateCreditNote' is DBNull.", e)
                    End Try
                End Get
                Set
                    Me(Me.tablesp_GenerateCreditNote.EInvoiceType2Column) = value
                End Set
            End Property
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Property BuyerBankAccountNo2() As String
                Get
                    ' The account number is read as text. A value such as "0012345" keeps its
                    ' leading zeros, and nothing here parses, validates or reformats it.
                    Try 
                        Return CType(Me(Me.tablesp_GenerateCreditNote.BuyerBankAccountNo2Column),String)
                    Catch e As System.InvalidCastException
                        ' The message is split across two literals only to keep the line short.
                        ' The concatenation is a compile-time constant, so the text still ends in
                        ' "is DBNull." like every other property.
                        Throw New System.Data.StrongTypingException("The value for column 'BuyerBankAccountNo2' in table 'sp_GenerateCreditNote' is DBNu"& _ 
                                "ll.", e)
                    End Try
                End Get
                Set
                    ' No mask, spacing or check digit is applied on the way in. The cell receives
                    ' the string exactly as the caller passes it.
                    Me(Me.tablesp_GenerateCreditNote.BuyerBankAccountNo2Column) = value
                End Set
            End Property
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Property SupplierBankAccountNo2() As String
                Get
                    Try 
                        Return CType(Me(Me.tablesp_GenerateCreditNote.SupplierBankAccountNo2Column),String)
                    Catch e As System.InvalidCastException
                        Throw New System.Data.StrongTypingException("The value for column 'SupplierBankAccountNo2' in table 'sp_GenerateCreditNote' is D"& _ 
                                "BNull.", e)
                    End Try
                End Get
                Set
                    ' The supplier and buyer account numbers are separate cells. Setting one never
                    ' fills the other.
                    Me(Me.tablesp_GenerateCreditNote.SupplierBankAccountNo2Column) = value
                End Set
            End Property
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Property EInvoiceCode2() As String
                Get
                    Try 
                        Return CType(Me(Me.tablesp_GenerateCreditNote.EInvoiceCode2Column),String)
                    Catch e As System.InvalidCastException
                        Throw New System.Data.StrongTypingException("The value for column 'EInvoiceCode2' in table 'sp_GenerateCreditNote' is DBNull.", e)
                    End Try
                End Get
                Set
                    Me(Me.tablesp_GenerateCreditNote.EInvoiceCode2Column) = value
                End Set
            End Property
            
            ''' <summary>
            ''' OriEInvoiceRefNo2 is returned as plain text. Nothing in this class checks it against
            ''' EInvoiceCode2 or looks it up in another row.
            ''' </summary>
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Property OriEInvoiceRefNo2() As String
                Get
                    Try 
                        Return CType(Me(Me.tablesp_GenerateCreditNote.OriEInvoiceRefNo2Column),String)
                    Catch e As System.InvalidCastException
                        Throw New System.Data.StrongTypingException("The value for column 'OriEInvoiceRefNo2' in table 'sp_GenerateCreditNote' is DBNull"& _ 
                                ".", e)
                    End Try
                End Get
                Set
                    Me(Me.tablesp_GenerateCreditNote.OriEInvoiceRefNo2Column) = value
                End Set
            End Property
            
            ''' <summary>
            ''' BuyerCity2, BuyerState2 and BuyerCountry2 are three separate cells. For example,
            ''' with the city filled and the state DBNull, BuyerCity2 reads normally and BuyerState2
            ''' throws, so code building an address should test each column with IsNull.
            ''' </summary>
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Property BuyerCity2() As String
                Get
                    Try 
                        Return CType(Me(Me.tablesp_GenerateCreditNote.BuyerCity2Column),String)
                    Catch e As System.InvalidCastException
                        Throw New System.Data.StrongTypingException("The value for column 'BuyerCity2' in table 'sp_GenerateCreditNote' is DBNull.", e)
                    End Try
                End Get
                Set
                    Me(Me.tablesp_GenerateCreditNote.BuyerCity2Column) = value
                End Set
            End Property
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Property BuyerState2() As String
                Get
                    Try 
                        Return CType(Me(Me.tablesp_GenerateCreditNote.BuyerState2Column),String)
                    Catch e As System.InvalidCastException
                        Throw New System.Data.StrongTypingException("The value for column 'BuyerState2' in table 'sp_GenerateCreditNote' is DBNull.", e)
                    End Try
                End Get
                Set
                    Me(Me.tablesp_GenerateCreditNote.BuyerState2Column) = value
                End Set
            End Property
            
            ''' <summary>
            ''' Country text is returned as stored. No code here maps it to a list of country codes
            ''' or normalises its case.
            ''' </summary>
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Property BuyerCountry2() As String
                Get
                    Try 
                        Return CType(Me(Me.tablesp_GenerateCreditNote.BuyerCountry2Column),String)
                    Catch e As System.InvalidCastException
                        Throw New System.Data.StrongTypingException("The value for column 'BuyerCountry2' in table 'sp_GenerateCreditNote' is DBNull.", e)
                    End Try
                End Get
                Set
                    ' Like every setter in this class, it writes one cell and returns without
                    ' calling AcceptChanges. The change stays pending in the row until the table
                    ' or DataSet accepts or rejects it.
                    Me(Me.tablesp_GenerateCreditNote.BuyerCountry2Column) = value
                End Set
            End Property
        End Class
        
    End Class
    
End Namespace
