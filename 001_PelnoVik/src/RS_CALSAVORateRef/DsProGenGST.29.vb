' Exposes each column of an sp_GenerateEInvoice row as a typed property of the DsProGenGST data
' set, so callers read and write supplier, buyer and invoice fields by name instead of through the
' untyped row indexer. Every getter fetches the cell through the column object held by the row's
' tablesp_GenerateEInvoice field and converts it to the property's type. It turns the
' InvalidCastException that a DBNull cell produces into a StrongTypingException, keeping the
' original as its inner exception. Every setter stores the value back through the same indexer, so
' the usual DataRow rules on editing, read-only columns and deleted rows still apply. No getter
' tests for DBNull first, so a caller that can meet an empty cell must check it before reading.
Option Strict Off
Option Explicit On

Imports System
Imports System.Data
Imports System.Diagnostics

Namespace RS_CALSAVORateRef
    
    Partial Public Class DsProGenGST
        Inherits Data.DataSet
        
        Partial Public Class sp_GenerateEInvoiceRow
            Inherits Data.DataRow
            
            ''' <summary>
            ''' SupplierSSTNo wraps a text column. Because the target is String, CType on the Object
            ''' cell is a VB string conversion: a stored string comes back unchanged, while
            ''' DBNull.Value raises InvalidCastException, which the Catch turns into a
            ''' StrongTypingException.
            ''' </summary>
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Property SupplierSSTNo() As String
                Get
                    ' Only InvalidCastException is caught here. Any other failure from the
                    ' indexer, such as reading a row that has been deleted, reaches the caller as
                    ' it is and is not wrapped in a StrongTypingException.
                    Try 
                        Return CType(Me(Me.tablesp_GenerateEInvoice.SupplierSSTNoColumn),String)
                    Catch e As Global.System.InvalidCastException
                        ' The message names both the column and the table, and the cast failure
                        ' travels as InnerException, so a stack trace points at the exact empty
                        ' cell that was read.
                        Throw New Global.System.Data.StrongTypingException("The value for column 'SupplierSSTNo' in table 'sp_GenerateEInvoice' is DBNull.", e)
                    End Try
                End Get
                Set
                    ' Writing through the DataRow indexer checks the value against the column and
                    ' raises the table's ColumnChanging and ColumnChanged events. A read-only
                    ' column makes this assignment throw ReadOnlyException.
                    Me(Me.tablesp_GenerateEInvoice.SupplierSSTNoColumn) = value
                End Set
            End Property
            
            ''' <summary>
            ''' SupplierTourismTaxNo follows the same read and write path as the other text columns.
            ''' A row whose cell is DBNull cannot be read through this property at all, so code that
            ''' accepts a missing value must test the cell before calling the getter.
            ''' </summary>
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Property SupplierTourismTaxNo() As String
                Get
                    Try 
                        Return CType(Me(Me.tablesp_GenerateEInvoice.SupplierTourismTaxNoColumn),String)
                    Catch e As Global.System.InvalidCastException
                        ' The message is split across two literals joined with &, which only
                        ' changes the source layout; the resulting text is one sentence of the
                        ' same shape as every other property's message.
                        Throw New Global.System.Data.StrongTypingException("The value for column 'SupplierTourismTaxNo' in table 'sp_GenerateEInvoice' is DBNu"& _ 
                                "ll.", e)
                    End Try
                End Get
                Set
                    Me(Me.tablesp_GenerateEInvoice.SupplierTourismTaxNoColumn) = value
                End Set
            End Property
            
            ''' <summary>
            ''' SupplierEmail returns whatever text is stored, with no format check of its own. An
            ''' empty string is an ordinary value and returns normally, unlike DBNull, which throws.
            ''' </summary>
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Property SupplierEmail() As String
                Get
                    Try 
                        Return CType(Me(Me.tablesp_GenerateEInvoice.SupplierEmailColumn),String)
                    Catch e As Global.System.InvalidCastException
                        Throw New Global.System.Data.StrongTypingException("The value for column 'SupplierEmail' in table 'sp_GenerateEInvoice' is DBNull.", e)
                    End Try
                End Get
                Set
                    ' The setter accepts any String, including an empty one, and does no trimming
                    ' or validation itself; any limit such as a maximum length is enforced by the
                    ' column when the indexer stores the value.
                    Me(Me.tablesp_GenerateEInvoice.SupplierEmailColumn) = value
                End Set
            End Property
            
            ''' <summary>
            ''' SupplierMSICCode is read as text, so no numeric conversion takes place. A stored
            ''' value such as "01110" comes back with its leading zero intact.
            ''' </summary>
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Property SupplierMSICCode() As String
                Get
                    ' If the cell held a non-string value, for example an Int32 of 42, the VB
                    ' string conversion would return "42" rather than throwing. Only DBNull and
                    ' values that conversion cannot handle reach the Catch.
                    Try 
                        Return CType(Me(Me.tablesp_GenerateEInvoice.SupplierMSICCodeColumn),String)
                    Catch e As Global.System.InvalidCastException
                        Throw New Global.System.Data.StrongTypingException("The value for column 'SupplierMSICCode' in table 'sp_GenerateEInvoice' is DBNull"& _ 
                                ".", e)
                    End Try
                End Get
                Set
                    Me(Me.tablesp_GenerateEInvoice.SupplierMSICCodeColumn) = value
                End Set
            End Property
            
            ''' <summary>
            ''' SupplierActivity, like every property here, indexes the row by column object rather
            ''' than by name or ordinal, so renaming or reordering columns does not change which
            ''' cell is read.
            ''' </summary>
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Property SupplierActivity() As String
                Get
                    Try 
                        Return CType(Me(Me.tablesp_GenerateEInvoice.SupplierActivityColumn),String)
                    Catch e As Global.System.InvalidCastException
                        Throw New Global.System.Data.StrongTypingException("The value for column 'SupplierActivity' in table 'sp_GenerateEInvoice' is DBNul"& _ 
                                "l.", e)
                    End Try
                End Get
                Set
                    ' On a row whose RowState is Unchanged, this assignment moves it to Modified,
                    ' so later change tracking on the table sees the new value.
                    Me(Me.tablesp_GenerateEInvoice.SupplierActivityColumn) = value
                End Set
            End Property
            
            ''' <summary>
            ''' BuyerTIN starts the buyer fields. They live in the same DataRow as the supplier
            ''' fields, so supplier and buyer values for one result row are read from a single row
            ''' instance.
            ''' </summary>
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Property BuyerTIN() As String
                Get
                    Try 
                        Return CType(Me(Me.tablesp_GenerateEInvoice.BuyerTINColumn),String)
                    Catch e As Global.System.InvalidCastException
                        Throw New Global.System.Data.StrongTypingException("The value for column 'BuyerTIN' in table 'sp_GenerateEInvoice' is DBNull.", e)
                    End Try
                End Get
                Set
                    Me(Me.tablesp_GenerateEInvoice.BuyerTINColumn) = value
                End Set
            End Property
            
            ''' <summary>
            ''' BuyerIDType is kept as raw text. The getter maps it to no enumeration, so callers
            ''' compare the stored string directly.
            ''' </summary>
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Property BuyerIDType() As String
                Get
                    Try 
                        Return CType(Me(Me.tablesp_GenerateEInvoice.BuyerIDTypeColumn),String)
                    Catch e As Global.System.InvalidCastException
                        Throw New Global.System.Data.StrongTypingException("The value for column 'BuyerIDType' in table 'sp_GenerateEInvoice' is DBNull.", e)
                    End Try
                End Get
                Set
                    ' Inside an explicit BeginEdit the value is held as the proposed version until
                    ' EndEdit. Outside an edit the indexer applies it to the current version
                    ' straight away.
                    Me(Me.tablesp_GenerateEInvoice.BuyerIDTypeColumn) = value
                End Set
            End Property
            
            ''' <summary>
            ''' BuyerIC reads the row's default version: while an edit is open that is the proposed
            ''' value, otherwise the current one, so a value set but not yet ended is already
            ''' visible here.
            ''' </summary>
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Property BuyerIC() As String
                Get
                    Try 
                        Return CType(Me(Me.tablesp_GenerateEInvoice.BuyerICColumn),String)
                    Catch e As Global.System.InvalidCastException
                        Throw New Global.System.Data.StrongTypingException("The value for column 'BuyerIC' in table 'sp_GenerateEInvoice' is DBNull.", e)
                    End Try
                End Get
                Set
                    Me(Me.tablesp_GenerateEInvoice.BuyerICColumn) = value
                End Set
            End Property
            
            ''' <summary>
            ''' BuyerSSTNo mirrors SupplierSSTNo for the buyer side, with its own column object and
            ''' an exception message that names BuyerSSTNo, so the two are never confused in an
            ''' error.
            ''' </summary>
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Property BuyerSSTNo() As String
                Get
                    Try 
                        Return CType(Me(Me.tablesp_GenerateEInvoice.BuyerSSTNoColumn),String)
                    Catch e As Global.System.InvalidCastException
                        Throw New Global.System.Data.StrongTypingException("The value for column 'BuyerSSTNo' in table 'sp_GenerateEInvoice' is DBNull.", e)
                    End Try
                End Get
                Set
                    Me(Me.tablesp_GenerateEInvoice.BuyerSSTNoColumn) = value
                End Set
            End Property
            
            ''' <summary>
            ''' BuyerEmail offers no fallback for an empty cell. A row whose BuyerEmail is DBNull
            ''' throws here even if every other column of that row is filled.
            ''' </summary>
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Property BuyerEmail() As String
                Get
                    Try 
                        Return CType(Me(Me.tablesp_GenerateEInvoice.BuyerEmailColumn),String)
                    Catch e As Global.System.InvalidCastException
                        Throw New Global.System.Data.StrongTypingException("The value for column 'BuyerEmail' in table 'sp_GenerateEInvoice' is DBNull.", e)
                    End Try
                End Get
                Set
                    Me(Me.tablesp_GenerateEInvoice.BuyerEmailColumn) = value
                End Set
            End Property
            
            ''' <summary>
            ''' SupplierAddress is the first of three supplier address lines. Each line is a
            ''' separate column with its own getter, so each must be checked for DBNull on its own.
            ''' </summary>
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Property SupplierAddress() As String
                Get
                    Try 
                        Return CType(Me(Me.tablesp_GenerateEInvoice.SupplierAddressColumn),String)
                    Catch e As Global.System.InvalidCastException
                        Throw New Global.System.Data.StrongTypingException("The value for column 'SupplierAddress' in table 'sp_GenerateEInvoice' is DBNull.", e)
                    End Try
                End Get
                Set
                    Me(Me.tablesp_GenerateEInvoice.SupplierAddressColumn) = value
                End Set
            End Property
            
            ''' <summary>
            ''' SupplierAddress1 throws independently of SupplierAddress. Reading all three lines of
            ''' a row where only the first is filled succeeds once and then raises
            ''' StrongTypingException on this one.
            ''' </summary>
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Property SupplierAddress1() As String
                Get
                    Try 
                        Return CType(Me(Me.tablesp_GenerateEInvoice.SupplierAddress1Column),String)
                    Catch e As Global.System.InvalidCastException
                        Throw New Global.System.Data.StrongTypingException("The value for column 'SupplierAddress1' in table 'sp_GenerateEInvoice' is DBNull.", e)
                    End Try
                End Get
                Set
                    Me(Me.tablesp_GenerateEInvoice.SupplierAddress1Column) = value
                End Set
            End Property
            
            ''' <summary>
            ''' SupplierAddress2 is the last supplier address line. The properties of this row type
            ''' return each line separately and do not join them into one address.
            ''' </summary>
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Property SupplierAddress2() As String
                Get
                    Try 
                        Return CType(Me(Me.tablesp_GenerateEInvoice.SupplierAddress2Column),String)
                    Catch e As Global.System.InvalidCastException
                        Throw New Global.System.Data.StrongTypingException("The value for column 'SupplierAddress2' in table 'sp_GenerateEInvoice' is DBNull.", e)
                    End Try
                End Get
                Set
                    Me(Me.tablesp_GenerateEInvoice.SupplierAddress2Column) = value
                End Set
            End Property
            
            ''' <summary>
            ''' SupplierPostalCode is text, so a code with leading zeros, letters or spaces is
            ''' returned exactly as stored.
            ''' </summary>
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Property SupplierPostalCode() As String
                Get
                    Try 
                        Return CType(Me(Me.tablesp_GenerateEInvoice.SupplierPostalCodeColumn),String)
                    Catch e As Global.System.InvalidCastException
                        ' As with the other messages split over two literals, the & join only
                        ' affects layout; the exception still carries the cast failure as its
                        ' inner exception.
                        Throw New Global.System.Data.StrongTypingException("The value for column 'SupplierPostalCode' in table 'sp_GenerateEInvoice' is DBNul"& _ 
                                "l.", e)
                    End Try
                End Get
                Set
                    Me(Me.tablesp_GenerateEInvoice.SupplierPostalCodeColumn) = value
                End Set
            End Property
            
            ''' <summary>
            ''' SupplierCity is read by the same cast-and-wrap pattern. An empty string returns
            ''' normally, while DBNull throws.
            ''' </summary>
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Property SupplierCity() As String
                Get
                    Try 
                        Return CType(Me(Me.tablesp_GenerateEInvoice.SupplierCityColumn),String)
                    Catch e As Global.System.InvalidCastException
                        Throw New Global.System.Data.StrongTypingException("The value for column 'SupplierCity' in table 'sp_GenerateEInvoice' is DBNull.", e)
                    End Try
                End Get
                Set
                    Me(Me.tablesp_GenerateEInvoice.SupplierCityColumn) = value
                End Set
            End Property
            
            ''' <summary>
            ''' SupplierState is returned as stored text, with no lookup against a list of valid
            ''' states.
            ''' </summary>
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Property SupplierState() As String
                Get
                    Try 
                        Return CType(Me(Me.tablesp_GenerateEInvoice.SupplierStateColumn),String)
                    Catch e As Global.System.InvalidCastException
                        Throw New Global.System.Data.StrongTypingException("The value for column 'SupplierState' in table 'sp_GenerateEInvoice' is DBNull.", e)
                    End Try
                End Get
                Set
                    ' Because a String parameter is passed to the indexer, this setter can store
                    ' an empty string. Whether it can also clear the cell depends on how the
                    ' column treats Nothing, not on any code here.
                    Me(Me.tablesp_GenerateEInvoice.SupplierStateColumn) = value
                End Set
            End Property
            
            ''' <summary>
            ''' SupplierCountry is text with no case change. A comparison against a country value
            ''' must match the stored form exactly.
            ''' </summary>
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Property SupplierCountry() As String
                Get
                    Try 
                        Return CType(Me(Me.tablesp_GenerateEInvoice.SupplierCountryColumn),String)
                    Catch e As Global.System.InvalidCastException
                        Throw New Global.System.Data.StrongTypingException("The value for column 'SupplierCountry' in table 'sp_GenerateEInvoice' is DBNull.", e)
                    End Try
                End Get
                Set
                    Me(Me.tablesp_GenerateEInvoice.SupplierCountryColumn) = value
                End Set
            End Property
            
            ''' <summary>
            ''' BuyerAddress begins the buyer's three address lines, laid out like the supplier's:
            ''' one column per line, each with its own DBNull check on read.
            ''' </summary>
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Property BuyerAddress() As String
                Get
                    Try 
                        Return CType(Me(Me.tablesp_GenerateEInvoice.BuyerAddressColumn),String)
                    Catch e As Global.System.InvalidCastException
                        Throw New Global.System.Data.StrongTypingException("The value for column 'BuyerAddress' in table 'sp_GenerateEInvoice' is DBNull.", e)
                    End Try
                End Get
                Set
                    Me(Me.tablesp_GenerateEInvoice.BuyerAddressColumn) = value
                End Set
            End Property
            
            ''' <summary>
            ''' BuyerAddress1 is independent of BuyerAddress. For example, a row with BuyerAddress
            ''' filled and BuyerAddress1 as DBNull reads the first line and throws on this one.
            ''' </summary>
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Property BuyerAddress1() As String
                Get
                    Try 
                        Return CType(Me(Me.tablesp_GenerateEInvoice.BuyerAddress1Column),String)
                    Catch e As Global.System.InvalidCastException
                        Throw New Global.System.Data.StrongTypingException("The value for column 'BuyerAddress1' in table 'sp_GenerateEInvoice' is DBNull.", e)
                    End Try
                End Get
                Set
                    Me(Me.tablesp_GenerateEInvoice.BuyerAddress1Column) = value
                End Set
            End Property
            
            ''' <summary>
            ''' BuyerAddress2 is the third buyer line and, like the others, is returned without
            ''' trimming.
            ''' </summary>
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Property BuyerAddress2() As String
                Get
                    Try 
                        Return CType(Me(Me.tablesp_GenerateEInvoice.BuyerAddress2Column),String)
                    Catch e As Global.System.InvalidCastException
                        Throw New Global.System.Data.StrongTypingException("The value for column 'BuyerAddress2' in table 'sp_GenerateEInvoice' is DBNull.", e)
                    End Try
                End Get
                Set
                    ' Setting one address line leaves the other two untouched. Each line is
                    ' written to its own column, and each write raises its own column-change
                    ' events.
                    Me(Me.tablesp_GenerateEInvoice.BuyerAddress2Column) = value
                End Set
            End Property
            
            ''' <summary>
            ''' BuyerPostalCode is kept as text, so formats with letters or leading zeros survive
            ''' unchanged.
            ''' </summary>
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Property BuyerPostalCode() As String
                Get
                    Try 
                        Return CType(Me(Me.tablesp_GenerateEInvoice.BuyerPostalCodeColumn),String)
                    Catch e As Global.System.InvalidCastException
                        Throw New Global.System.Data.StrongTypingException("The value for column 'BuyerPostalCode' in table 'sp_GenerateEInvoice' is DBNull.", e)
                    End Try
                End Get
                Set
                    Me(Me.tablesp_GenerateEInvoice.BuyerPostalCodeColumn) = value
                End Set
            End Property
            
            ''' <summary>
            ''' BuyerCity follows the same rule as SupplierCity. Text returns as stored, and DBNull
            ''' becomes a StrongTypingException naming BuyerCity.
            ''' </summary>
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Property BuyerCity() As String
                Get
                    Try 
                        Return CType(Me(Me.tablesp_GenerateEInvoice.BuyerCityColumn),String)
                    Catch e As Global.System.InvalidCastException
                        Throw New Global.System.Data.StrongTypingException("The value for column 'BuyerCity' in table 'sp_GenerateEInvoice' is DBNull.", e)
                    End Try
                End Get
                Set
                    Me(Me.tablesp_GenerateEInvoice.BuyerCityColumn) = value
                End Set
            End Property
            
            ''' <summary>
            ''' BuyerState is read as raw text with no validation.
            ''' </summary>
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Property BuyerState() As String
                Get
                    Try 
                        Return CType(Me(Me.tablesp_GenerateEInvoice.BuyerStateColumn),String)
                    Catch e As Global.System.InvalidCastException
                        Throw New Global.System.Data.StrongTypingException("The value for column 'BuyerState' in table 'sp_GenerateEInvoice' is DBNull.", e)
                    End Try
                End Get
                Set
                    Me(Me.tablesp_GenerateEInvoice.BuyerStateColumn) = value
                End Set
            End Property
            
            ''' <summary>
            ''' BuyerCountry returns the stored text. A DBNull cell here throws independently of
            ''' whether SupplierCountry is filled.
            ''' </summary>
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Property BuyerCountry() As String
                Get
                    Try 
                        Return CType(Me(Me.tablesp_GenerateEInvoice.BuyerCountryColumn),String)
                    Catch e As Global.System.InvalidCastException
                        Throw New Global.System.Data.StrongTypingException("The value for column 'BuyerCountry' in table 'sp_GenerateEInvoice' is DBNull.", e)
                    End Try
                End Get
                Set
                    Me(Me.tablesp_GenerateEInvoice.BuyerCountryColumn) = value
                End Set
            End Property
            
            ''' <summary>
            ''' SupplierContactNo is text, so characters such as a leading plus sign, spaces or
            ''' dashes are preserved as stored.
            ''' </summary>
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Property SupplierContactNo() As String
                Get
                    Try 
                        Return CType(Me(Me.tablesp_GenerateEInvoice.SupplierContactNoColumn),String)
                    Catch e As Global.System.InvalidCastException
                        ' The message ends mid-literal and is completed on the next line. The
                        ' concatenated text reads as one sentence, the same as the shorter
                        ' messages.
                        Throw New Global.System.Data.StrongTypingException("The value for column 'SupplierContactNo' in table 'sp_GenerateEInvoice' is DBNull"& _ 
                                ".", e)
                    End Try
                End Get
                Set
                    Me(Me.tablesp_GenerateEInvoice.SupplierContactNoColumn) = value
                End Set
            End Property
            
            ''' <summary>
            ''' BuyerContactNo mirrors SupplierContactNo for the buyer and keeps any formatting
            ''' characters in the stored value.
            ''' </summary>
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Property BuyerContactNo() As String
                Get
                    Try 
                        Return CType(Me(Me.tablesp_GenerateEInvoice.BuyerContactNoColumn),String)
                    Catch e As Global.System.InvalidCastException
                        Throw New Global.System.Data.StrongTypingException("The value for column 'BuyerContactNo' in table 'sp_GenerateEInvoice' is DBNull.", e)
                    End Try
                End Get
                Set
                    Me(Me.tablesp_GenerateEInvoice.BuyerContactNoColumn) = value
                End Set
            End Property
            
            ''' <summary>
            ''' EInvoiceVersion is a String, not a number, so comparing two versions with these
            ''' values is a string comparison.
            ''' </summary>
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Property EInvoiceVersion() As String
                Get
                    Try 
                        Return CType(Me(Me.tablesp_GenerateEInvoice.EInvoiceVersionColumn),String)
                    Catch e As Global.System.InvalidCastException
                        Throw New Global.System.Data.StrongTypingException("The value for column 'EInvoiceVersion' in table 'sp_GenerateEInvoice' is DBNull.", e)
                    End Try
                End Get
                Set
                    Me(Me.tablesp_GenerateEInvoice.EInvoiceVersionColumn) = value
                End Set
            End Property
            
            ''' <summary>
            ''' EInvoiceType is returned as stored text; the getter does not translate it to any
            ''' other form.
            ''' </summary>
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Property EInvoiceType() As String
                Get
                    Try 
                        Return CType(Me(Me.tablesp_GenerateEInvoice.EInvoiceTypeColumn),String)
                    Catch e As Global.System.InvalidCastException
                        Throw New Global.System.Data.StrongTypingException("The value for column 'EInvoiceType' in table 'sp_GenerateEInvoice' is DBNull.", e)
                    End Try
                End Get
                Set
                    Me(Me.tablesp_GenerateEInvoice.EInvoiceTypeColumn) = value
                End Set
            End Property
            
            ''' <summary>
            ''' EInvoiceCode is read through the same cast. A stored empty string returns normally,
            ''' while a DBNull cell throws.
            ''' </summary>
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Property EInvoiceCode() As String
                Get
                    Try 
                        Return CType(Me(Me.tablesp_GenerateEInvoice.EInvoiceCodeColumn),String)
                    Catch e As Global.System.InvalidCastException
                        Throw New Global.System.Data.StrongTypingException("The value for column 'EInvoiceCode' in table 'sp_GenerateEInvoice' is DBNull.", e)
                    End Try
                End Get
                Set
                    Me(Me.tablesp_GenerateEInvoice.EInvoiceCodeColumn) = value
                End Set
            End Property
            
            ''' <summary>
            ''' OriEInvoiceRefNo is read like the other text columns. A row whose cell is DBNull
            ''' throws here rather than returning Nothing, so callers check the cell first when it
            ''' may be empty.
            ''' </summary>
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Property OriEInvoiceRefNo() As String
                Get
                    Try 
                        Return CType(Me(Me.tablesp_GenerateEInvoice.OriEInvoiceRefNoColumn),String)
                    Catch e As Global.System.InvalidCastException
                        Throw New Global.System.Data.StrongTypingException("The value for column 'OriEInvoiceRefNo' in table 'sp_GenerateEInvoice' is DBNull.", e)
                    End Try
                End Get
                Set
                    Me(Me.tablesp_GenerateEInvoice.OriEInvoiceRefNoColumn) = value
                End Set
            End Property
            
            ''' <summary>
            ''' EInvoiceDate targets Date, so CType compiles to a VB date conversion. A boxed Date
            ''' comes back unchanged, a string would be parsed as a date, and DBNull.Value raises
            ''' InvalidCastException, which is caught below.
            ''' </summary>
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Property EInvoiceDate() As Date
                Get
                    Try 
                        Return CType(Me(Me.tablesp_GenerateEInvoice.EInvoiceDateColumn),Date)
                    Catch e As Global.System.InvalidCastException
                        Throw New Global.System.Data.StrongTypingException("The value for column 'EInvoiceDate' in table 'sp_GenerateEInvoice' is DBNull.", e)
                    End Try
                End Get
                Set
                    ' The Date argument is boxed when it is assigned, so this setter always stores
                    ' a real date and can never put DBNull into the cell.
                    Me(Me.tablesp_GenerateEInvoice.EInvoiceDateColumn) = value
                End Set
            End Property
            
            ''' <summary>
            ''' EInvoiceTime is the only TimeSpan property. TimeSpan is not one of VB's intrinsic
            ''' conversion types, so CType from Object acts as a plain unboxing and the cell must
            ''' already hold a TimeSpan.
            ''' </summary>
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Property EInvoiceTime() As TimeSpan
                Get
                    Try 
                        ' For example, a cell holding a TimeSpan of 13 hours 45 minutes returns
                        ' that value unchanged. A cell holding DBNull.Value, or the text 13:45,
                        ' fails the unboxing and ends in the StrongTypingException below.
                        Return CType(Me(Me.tablesp_GenerateEInvoice.EInvoiceTimeColumn),TimeSpan)
                    Catch e As Global.System.InvalidCastException
                        Throw New Global.System.Data.StrongTypingException("The value for column 'EInvoiceTime' in table 'sp_GenerateEInvoice' is DBNull.", e)
                    End Try
                End Get
                Set
                    ' The TimeSpan is boxed into the cell as it is. No rounding or date part is
                    ' added, so the value read back equals the one written.
                    Me(Me.tablesp_GenerateEInvoice.EInvoiceTimeColumn) = value
                End Set
            End Property
            
            ''' <summary>
            ''' ValidationDate uses the same date conversion as EInvoiceDate but on its own column.
            ''' A row can hold an EInvoiceDate and still throw here when its ValidationDate is
            ''' DBNull.
            ''' </summary>
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Property ValidationDate() As Date
                Get
                    Try 
                        Return CType(Me(Me.tablesp_GenerateEInvoice.ValidationDateColumn),Date)
                    Catch e As Global.System.InvalidCastException
                        Throw New Global.System.Data.StrongTypingException("The value for column 'ValidationDate' in table 'sp_GenerateEInvoice' is DBNull.", e)
                    End Try
                End Get
                Set
                    Me(Me.tablesp_GenerateEInvoice.ValidationDateColumn) = value
                End Set
            End Property
            
            ''' <summary>
            ''' SupplierDigitalSignature is exposed as a String. No decoding or checking happens
            ''' here; the text is returned as stored.
            ''' </summary>
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Property SupplierDigitalSignature() As String
                Get
                    Try 
                        Return CType(Me(Me.tablesp_GenerateEInvoice.SupplierDigitalSignatureColumn),String)
                    Catch e As Global.System.InvalidCastException
                        Throw New Global.System.Data.StrongTypingException("The value for column 'SupplierDigitalSignature' in table 'sp_GenerateEInvoice' is D"& _ 
                                "BNull.", e)
                    End Try
                End Get
                Set
                    ' The signature text is stored as given, with no change, so whatever is
                    ' written is what later reads return.
                    Me(Me.tablesp_GenerateEInvoice.SupplierDigitalSignatureColumn) = value
                End Set
            End Property
            
            ''' <summary>
            ''' CurrencyCode is returned as stored, with no case change or length check. Comparisons
            ''' against a code must match the stored casing.
            ''' </summary>
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Property CurrencyCode() As String
                Get
                    Try 
                        Return CType(Me(Me.tablesp_GenerateEInvoice.CurrencyCodeColumn),String)
                    Catch e As Global.System.InvalidCastException
                        Throw New Global.System.Data.StrongTypingException("The value for column 'CurrencyCode' in table 'sp_GenerateEInvoice' is DBNull.", e)
                    End Try
                End Get
                Set
                    ' Like every setter here, this one assigns through the row indexer only, with
                    ' no check of its own before the column's rules apply.
                    Me(Me.tablesp_GenerateEInvoice.CurrencyCodeColumn) = value
                End Set
            End Property
            
        End Class
        
    End Class
    
End Namespace
