' Typed row classes for two tables of a typed DataSet: null helpers for the joint-account row, and
' the constructor plus String and Integer column properties for the client row. Each client
' property reads or writes one field of the underlying DataRow through a DataColumn object held by
' the row's typed table field. Getters convert the boxed field value with Visual Basic conversion
' rules, and they turn the InvalidCastException raised by a DBNull field into a
' StrongTypingException that names the column. The constructor must set the table field before any
' property runs, because every accessor reaches its column through it.
Option Strict Off
Option Explicit On

Imports System
Imports System.Data
Imports System.Diagnostics
Imports System.Xml.Serialization

Namespace RS_WelneRio
    
    Partial Public Class DsProGenFo
        Inherits DataSet
        
        Partial Public Class SELDALIX_MstJointAcctRow
            Inherits DataRow
            
            ''' <summary>
            ''' Stores DBNull rather than Nothing or an empty value, so DataRow.IsNull reports the
            ''' column as null afterwards. As with any DataRow edit, the change lands in the row's
            ''' current version, and a row whose state was Unchanged becomes Modified.
            ''' </summary>
            <DebuggerNonUserCodeAttribute(),  _
             CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Sub Setupdated_atNull()
                ' System.Convert.DBNull is the same object as DBNull.Value, so this write matches
                ' what the DataRow.IsNull check looks for.
                Me(Me.tableSELDALIX_MstJointAcct.updated_atColumn) = System.Convert.DBNull
            End Sub
            
            ''' <summary>
            ''' Passing the DataColumn object instead of its name avoids a lookup by name on each
            ''' call. The check reads the row's current version, so it throws for a row whose state
            ''' is Deleted rather than returning a result.
            ''' </summary>
            <DebuggerNonUserCodeAttribute(),  _
             CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Function Isupdated_ipNull() As Boolean
                ' True only when the field holds DBNull; an empty string or zero is a stored value
                ' and gives False.
                Return Me.IsNull(Me.tableSELDALIX_MstJointAcct.updated_ipColumn)
            End Function
            
            ''' <summary>
            ''' Pairs with Isupdated_ipNull: after this call that check returns True until some
            ''' non-null value is written to the column again.
            ''' </summary>
            <DebuggerNonUserCodeAttribute(),  _
             CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Sub Setupdated_ipNull()
                Me(Me.tableSELDALIX_MstJointAcct.updated_ipColumn) = System.Convert.DBNull
            End Sub
        End Class
        
        '''<summary>
        '''Represents strongly named DataRow class.
        '''</summary>
        Partial Public Class SELDALIX_MstClient2Row
            Inherits DataRow
            
            ''' <summary>
            ''' Friend, so only code in this assembly can construct a row from a DataRowBuilder;
            ''' code outside it cannot create rows with New.
            ''' </summary>
            <DebuggerNonUserCodeAttribute(),  _
             CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Friend Sub New(ByVal rb As DataRowBuilder)
                ' The base constructor must run first, because Me.Table is only available once the
                ' DataRow has been bound to the table through the builder.
                MyBase.New(rb)
                ' The table is cast to its typed form once here, and every property uses this
                ' field to reach its DataColumn object instead of looking a column up by name. The
                ' cast throws if the row belongs to a table of another type, so rows of this class
                ' belong only to an SELDALIX_MstClient2DataTable.
                Me.tableSELDALIX_MstClient2 = CType(Me.Table,SELDALIX_MstClient2DataTable)
            End Sub
            
            ''' <summary>
            ''' Every client property follows one pattern. The getter converts the boxed field value
            ''' and rewraps a failed cast. The setter stores the value through the DataRow indexer,
            ''' so the DataColumn's own type, read-only and constraint rules apply, and
            ''' ColumnChanging and ColumnChanged fire.
            ''' </summary>
            <DebuggerNonUserCodeAttribute(),  _
             CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Property code() As String
                Get
                    ' Only InvalidCastException is caught. Any other failure of the read, such as
                    ' DeletedRowInaccessibleException for a deleted row, passes through unchanged.
                    Try 
                        ' CType from Object to String follows Visual Basic conversion rules. A
                        ' boxed Integer 42 reads as "42" and Nothing reads as Nothing, but DBNull
                        ' has no string conversion and raises InvalidCastException.
                        Return CType(Me(Me.tableSELDALIX_MstClient2.codeColumn),String)
                    Catch e As InvalidCastException
                        ' The original exception is kept as InnerException, and the message names
                        ' the column and table so the failing field can be found without a
                        ' debugger.
                        Throw New StrongTypingException("The value for column 'code' in table 'SELDALIX_MstClient2' is DBNull.", e)
                    End Try
                End Get
                Set
                    ' If the DataColumn cannot convert the value to its DataType, the indexer
                    ' throws ArgumentException. A read-only column raises ReadOnlyException
                    ' instead; neither exception is caught here.
                    Me(Me.tableSELDALIX_MstClient2.codeColumn) = value
                End Set
            End Property
            
            ''' <summary>
            ''' The property type is String, so callers pass text even when the content is numeric.
            ''' Under Option Strict Off an Integer argument such as 150000 is implicitly converted
            ''' to "150000" before it reaches the setter. Values compared as text order differently
            ''' from numbers: "90000" sorts after "150000".
            ''' </summary>
            <DebuggerNonUserCodeAttribute(),  _
             CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Property AnnualIncm() As String
                Get
                    Try 
                        Return CType(Me(Me.tableSELDALIX_MstClient2.AnnualIncmColumn),String)
                    Catch e As InvalidCastException
                        Throw New StrongTypingException("The value for column 'AnnualIncm' in table 'SELDALIX_MstClient2' is DBNull.", e)
                    End Try
                End Get
                Set
                    Me(Me.tableSELDALIX_MstClient2.AnnualIncmColumn) = value
                End Set
            End Property
            
            ''' <summary>
            ''' An empty string is a real value and reads back as empty. Only a field left as DBNull
            ''' makes this getter throw.
            ''' </summary>
            <DebuggerNonUserCodeAttribute(),  _
             CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Property OthIncmDes() As String
                Get
                    Try 
                        Return CType(Me(Me.tableSELDALIX_MstClient2.OthIncmDesColumn),String)
                    Catch e As InvalidCastException
                        Throw New StrongTypingException("The value for column 'OthIncmDes' in table 'SELDALIX_MstClient2' is DBNull.", e)
                    End Try
                End Get
                Set
                    Me(Me.tableSELDALIX_MstClient2.OthIncmDesColumn) = value
                End Set
            End Property
            
            ''' <summary>
            ''' First Integer property in the row. Its getter uses Visual Basic integer conversion,
            ''' so the boxed field need not be an Int32 itself: a boxed Long 7 reads as 7, and a
            ''' Double 2.5 reads as 2 and 3.5 as 4, because halves round to even.
            ''' </summary>
            <DebuggerNonUserCodeAttribute(),  _
             CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Property OthIncmAmt() As Integer
                Get
                    Try 
                        ' A stored number outside the Int32 range, for example a Long 3000000000,
                        ' raises OverflowException. That is not an InvalidCastException, so it
                        ' leaves the getter unwrapped.
                        Return CType(Me(Me.tableSELDALIX_MstClient2.OthIncmAmtColumn),Integer)
                    Catch e As InvalidCastException
                        Throw New StrongTypingException("The value for column 'OthIncmAmt' in table 'SELDALIX_MstClient2' is DBNull.", e)
                    End Try
                End Get
                Set
                    ' Zero is an ordinary value distinct from DBNull. Writing 0 leaves the field
                    ' non-null, and the getter then returns 0 rather than throwing.
                    Me(Me.tableSELDALIX_MstClient2.OthIncmAmtColumn) = value
                End Set
            End Property
            
            ''' <summary>
            ''' Same String pattern as the other text columns; the accessor neither trims nor
            ''' validates the text it stores or returns.
            ''' </summary>
            <DebuggerNonUserCodeAttribute(),  _
             CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Property Constitutional() As String
                Get
                    Try 
                        Return CType(Me(Me.tableSELDALIX_MstClient2.ConstitutionalColumn),String)
                    Catch e As InvalidCastException
                        Throw New StrongTypingException("The value for column 'Constitutional' in table 'SELDALIX_MstClient2' is DBNull.", e)
                    End Try
                End Get
                Set
                    Me(Me.tableSELDALIX_MstClient2.ConstitutionalColumn) = value
                End Set
            End Property
            
            ''' <summary>
            ''' Held and returned as text. This accessor does no date parsing or checking, so
            ''' whatever string was stored comes back unchanged, and callers that need a date value
            ''' must parse it themselves.
            ''' </summary>
            <DebuggerNonUserCodeAttribute(),  _
             CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Property DateIncorp() As String
                Get
                    Try 
                        Return CType(Me(Me.tableSELDALIX_MstClient2.DateIncorpColumn),String)
                    Catch e As InvalidCastException
                        Throw New StrongTypingException("The value for column 'DateIncorp' in table 'SELDALIX_MstClient2' is DBNull.", e)
                    End Try
                End Get
                Set
                    Me(Me.tableSELDALIX_MstClient2.DateIncorpColumn) = value
                End Set
            End Property
            
            ''' <summary>
            ''' Reads throw StrongTypingException until a value has been stored, unless the column
            ''' supplies a non-null default for new rows.
            ''' </summary>
            <DebuggerNonUserCodeAttribute(),  _
             CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Property PlaceIncorp() As String
                Get
                    Try 
                        Return CType(Me(Me.tableSELDALIX_MstClient2.PlaceIncorpColumn),String)
                    Catch e As InvalidCastException
                        Throw New StrongTypingException("The value for column 'PlaceIncorp' in table 'SELDALIX_MstClient2' is DBNull.", e)
                    End Try
                End Get
                Set
                    Me(Me.tableSELDALIX_MstClient2.PlaceIncorpColumn) = value
                End Set
            End Property
            
            ''' <summary>
            ''' Like the other String properties, the setter accepts Nothing from a caller. What the
            ''' field then holds is decided by the DataColumn's handling of Nothing, not by this
            ''' code.
            ''' </summary>
            <DebuggerNonUserCodeAttribute(),  _
             CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Property BizNature() As String
                Get
                    Try 
                        Return CType(Me(Me.tableSELDALIX_MstClient2.BizNatureColumn),String)
                    Catch e As InvalidCastException
                        Throw New StrongTypingException("The value for column 'BizNature' in table 'SELDALIX_MstClient2' is DBNull.", e)
                    End Try
                End Get
                Set
                    Me(Me.tableSELDALIX_MstClient2.BizNatureColumn) = value
                End Set
            End Property
            
            ''' <summary>
            ''' The setter's parameter is Integer, so the largest value this property can write is
            ''' 2147483647. Under Option Strict Off, passing a Long 3000000000 fails with
            ''' OverflowException at the call site before the setter runs.
            ''' </summary>
            <DebuggerNonUserCodeAttribute(),  _
             CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Property AuthCap() As Integer
                Get
                    Try 
                        Return CType(Me(Me.tableSELDALIX_MstClient2.AuthCapColumn),Integer)
                    Catch e As InvalidCastException
                        Throw New StrongTypingException("The value for column 'AuthCap' in table 'SELDALIX_MstClient2' is DBNull.", e)
                    End Try
                End Get
                Set
                    Me(Me.tableSELDALIX_MstClient2.AuthCapColumn) = value
                End Set
            End Property
            
            ''' <summary>
            ''' Each Integer property is read and written on its own, and no property in this row
            ''' combines or checks one amount against another.
            ''' </summary>
            <DebuggerNonUserCodeAttribute(),  _
             CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Property PaidupCap() As Integer
                Get
                    Try 
                        Return CType(Me(Me.tableSELDALIX_MstClient2.PaidupCapColumn),Integer)
                    Catch e As InvalidCastException
                        Throw New StrongTypingException("The value for column 'PaidupCap' in table 'SELDALIX_MstClient2' is DBNull.", e)
                    End Try
                End Get
                Set
                    Me(Me.tableSELDALIX_MstClient2.PaidupCapColumn) = value
                End Set
            End Property
            
            ''' <summary>
            ''' The Integer type admits negative values, so a value such as -5000 round-trips
            ''' through this property; any lower bound has to come from the column or its callers.
            ''' </summary>
            <DebuggerNonUserCodeAttribute(),  _
             CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Property RetainEarn() As Integer
                Get
                    Try 
                        Return CType(Me(Me.tableSELDALIX_MstClient2.RetainEarnColumn),Integer)
                    Catch e As InvalidCastException
                        Throw New StrongTypingException("The value for column 'RetainEarn' in table 'SELDALIX_MstClient2' is DBNull.", e)
                    End Try
                End Get
                Set
                    Me(Me.tableSELDALIX_MstClient2.RetainEarnColumn) = value
                End Set
            End Property
            
            ''' <summary>
            ''' Kept as a String like the other date-named columns; sorting such values sorts them
            ''' as text, character by character.
            ''' </summary>
            <DebuggerNonUserCodeAttribute(),  _
             CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Property AuthDate() As String
                Get
                    Try 
                        Return CType(Me(Me.tableSELDALIX_MstClient2.AuthDateColumn),String)
                    Catch e As InvalidCastException
                        Throw New StrongTypingException("The value for column 'AuthDate' in table 'SELDALIX_MstClient2' is DBNull.", e)
                    End Try
                End Get
                Set
                    Me(Me.tableSELDALIX_MstClient2.AuthDateColumn) = value
                End Set
            End Property
            
            ''' <summary>
            ''' Reading this before any value has been written throws, so new rows need the field
            ''' filled or checked before display.
            ''' </summary>
            <DebuggerNonUserCodeAttribute(),  _
             CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Property PaidupDate() As String
                Get
                    Try 
                        Return CType(Me(Me.tableSELDALIX_MstClient2.PaidupDateColumn),String)
                    Catch e As InvalidCastException
                        Throw New StrongTypingException("The value for column 'PaidupDate' in table 'SELDALIX_MstClient2' is DBNull.", e)
                    End Try
                End Get
                Set
                    Me(Me.tableSELDALIX_MstClient2.PaidupDateColumn) = value
                End Set
            End Property
            
            ''' <summary>
            ''' Same text pattern. A row copied with ItemArray keeps the same string value for this
            ''' field.
            ''' </summary>
            <DebuggerNonUserCodeAttribute(),  _
             CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Property RetainDate() As String
                Get
                    Try 
                        Return CType(Me(Me.tableSELDALIX_MstClient2.RetainDateColumn),String)
                    Catch e As InvalidCastException
                        Throw New StrongTypingException("The value for column 'RetainDate' in table 'SELDALIX_MstClient2' is DBNull.", e)
                    End Try
                End Get
                Set
                    Me(Me.tableSELDALIX_MstClient2.RetainDateColumn) = value
                End Set
            End Property
            
            ''' <summary>
            ''' Stored as text, so leading zeros in a value such as "007" are kept, where an Integer
            ''' column would drop them.
            ''' </summary>
            <DebuggerNonUserCodeAttribute(),  _
             CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Property ECOSID() As String
                Get
                    Try 
                        Return CType(Me(Me.tableSELDALIX_MstClient2.ECOSIDColumn),String)
                    Catch e As InvalidCastException
                        Throw New StrongTypingException("The value for column 'ECOSID' in table 'SELDALIX_MstClient2' is DBNull.", e)
                    End Try
                End Get
                Set
                    Me(Me.tableSELDALIX_MstClient2.ECOSIDColumn) = value
                End Set
            End Property
            
            ''' <summary>
            ''' Integer flag-style columns start here. None of these accessors restrict the value to
            ''' 0 or 1; any Int32 written reads back unchanged.
            ''' </summary>
            <DebuggerNonUserCodeAttribute(),  _
             CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Property ECOSLmtChk() As Integer
                Get
                    Try 
                        Return CType(Me(Me.tableSELDALIX_MstClient2.ECOSLmtChkColumn),Integer)
                    Catch e As InvalidCastException
                        Throw New StrongTypingException("The value for column 'ECOSLmtChk' in table 'SELDALIX_MstClient2' is DBNull.", e)
                    End Try
                End Get
                Set
                    Me(Me.tableSELDALIX_MstClient2.ECOSLmtChkColumn) = value
                End Set
            End Property
            
            ''' <summary>
            ''' A DBNull field throws on read, so code that treats a missing value as 0 has to check
            ''' for DBNull before calling this getter.
            ''' </summary>
            <DebuggerNonUserCodeAttribute(),  _
             CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Property ECOSShChk() As Integer
                Get
                    Try 
                        Return CType(Me(Me.tableSELDALIX_MstClient2.ECOSShChkColumn),Integer)
                    Catch e As InvalidCastException
                        Throw New StrongTypingException("The value for column 'ECOSShChk' in table 'SELDALIX_MstClient2' is DBNull.", e)
                    End Try
                End Get
                Set
                    Me(Me.tableSELDALIX_MstClient2.ECOSShChkColumn) = value
                End Set
            End Property
            
            ''' <summary>
            ''' The value passes straight through to the DataRow; no range or consistency check
            ''' against the neighbouring Integer columns is made here.
            ''' </summary>
            <DebuggerNonUserCodeAttribute(),  _
             CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Property ECOSTrd() As Integer
                Get
                    Try 
                        Return CType(Me(Me.tableSELDALIX_MstClient2.ECOSTrdColumn),Integer)
                    Catch e As InvalidCastException
                        Throw New StrongTypingException("The value for column 'ECOSTrd' in table 'SELDALIX_MstClient2' is DBNull.", e)
                    End Try
                End Get
                Set
                    Me(Me.tableSELDALIX_MstClient2.ECOSTrdColumn) = value
                End Set
            End Property
            
            ''' <summary>
            ''' Writing through this setter on a row that is in a table marks the row Modified,
            ''' which is what a later update step uses to find changed rows.
            ''' </summary>
            <DebuggerNonUserCodeAttribute(),  _
             CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Property LiveQuote() As Integer
                Get
                    Try 
                        Return CType(Me(Me.tableSELDALIX_MstClient2.LiveQuoteColumn),Integer)
                    Catch e As InvalidCastException
                        Throw New StrongTypingException("The value for column 'LiveQuote' in table 'SELDALIX_MstClient2' is DBNull.", e)
                    End Try
                End Get
                Set
                    Me(Me.tableSELDALIX_MstClient2.LiveQuoteColumn) = value
                End Set
            End Property
            
            ''' <summary>
            ''' Any Int32 round-trips through this property, for example 2 or -1, not only 0 and 1.
            ''' </summary>
            <DebuggerNonUserCodeAttribute(),  _
             CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Property Active() As Integer
                Get
                    Try 
                        Return CType(Me(Me.tableSELDALIX_MstClient2.ActiveColumn),Integer)
                    Catch e As InvalidCastException
                        Throw New StrongTypingException("The value for column 'Active' in table 'SELDALIX_MstClient2' is DBNull.", e)
                    End Try
                End Get
                Set
                    Me(Me.tableSELDALIX_MstClient2.ActiveColumn) = value
                End Set
            End Property
            
            ''' <summary>
            ''' Each status column is independent; setting this one does not clear or adjust any
            ''' other column of the row.
            ''' </summary>
            <DebuggerNonUserCodeAttribute(),  _
             CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Property Dormant() As Integer
                Get
                    Try 
                        Return CType(Me(Me.tableSELDALIX_MstClient2.DormantColumn),Integer)
                    Catch e As InvalidCastException
                        Throw New StrongTypingException("The value for column 'Dormant' in table 'SELDALIX_MstClient2' is DBNull.", e)
                    End Try
                End Get
                Set
                    Me(Me.tableSELDALIX_MstClient2.DormantColumn) = value
                End Set
            End Property
            
            ''' <summary>
            ''' Same Integer pattern: boxed numeric values of other types are converted on read, and
            ''' DBNull is reported through StrongTypingException.
            ''' </summary>
            <DebuggerNonUserCodeAttribute(),  _
             CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Property Defaulter() As Integer
                Get
                    Try 
                        Return CType(Me(Me.tableSELDALIX_MstClient2.DefaulterColumn),Integer)
                    Catch e As InvalidCastException
                        Throw New StrongTypingException("The value for column 'Defaulter' in table 'SELDALIX_MstClient2' is DBNull.", e)
                    End Try
                End Get
                Set
                    Me(Me.tableSELDALIX_MstClient2.DefaulterColumn) = value
                End Set
            End Property
            
            ''' <summary>
            ''' Like every other property here, this writes only its own field and cannot record a
            ''' null; clearing the field needs a direct DBNull write through the row indexer.
            ''' </summary>
            <DebuggerNonUserCodeAttribute(),  _
             CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Property Bankruptcy() As Integer
                Get
                    Try 
                        Return CType(Me(Me.tableSELDALIX_MstClient2.BankruptcyColumn),Integer)
                    Catch e As InvalidCastException
                        Throw New StrongTypingException("The value for column 'Bankruptcy' in table 'SELDALIX_MstClient2' is DBNull.", e)
                    End Try
                End Get
                Set
                    Me(Me.tableSELDALIX_MstClient2.BankruptcyColumn) = value
                End Set
            End Property
            
            ''' <summary>
            ''' Reads go to the row's current version, so after RejectChanges the getter returns the
            ''' original value again.
            ''' </summary>
            <DebuggerNonUserCodeAttribute(),  _
             CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Property Other() As Integer
                Get
                    Try 
                        Return CType(Me(Me.tableSELDALIX_MstClient2.OtherColumn),Integer)
                    Catch e As InvalidCastException
                        Throw New StrongTypingException("The value for column 'Other' in table 'SELDALIX_MstClient2' is DBNull.", e)
                    End Try
                End Get
                Set
                    Me(Me.tableSELDALIX_MstClient2.OtherColumn) = value
                End Set
            End Property
            
            ''' <summary>
            ''' Declared Integer despite its name, so a caller assigning text under Option Strict
            ''' Off has it converted to a number at the call site: "12" becomes 12, and non-numeric
            ''' text raises InvalidCastException before the setter runs.
            ''' </summary>
            <DebuggerNonUserCodeAttribute(),  _
             CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Property OtherDesc() As Integer
                Get
                    Try 
                        Return CType(Me(Me.tableSELDALIX_MstClient2.OtherDescColumn),Integer)
                    Catch e As InvalidCastException
                        Throw New StrongTypingException("The value for column 'OtherDesc' in table 'SELDALIX_MstClient2' is DBNull.", e)
                    End Try
                End Get
                Set
                    Me(Me.tableSELDALIX_MstClient2.OtherDescColumn) = value
                End Set
            End Property
            
            ''' <summary>
            ''' Same Integer pattern as the flags above; the getter's exception message names this
            ''' column when the field is DBNull.
            ''' </summary>
            <DebuggerNonUserCodeAttribute(),  _
             CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Property StopPayment() As Integer
                Get
                    Try 
                        Return CType(Me(Me.tableSELDALIX_MstClient2.StopPaymentColumn),Integer)
                    Catch e As InvalidCastException
                        Throw New StrongTypingException("The value for column 'StopPayment' in table 'SELDALIX_MstClient2' is DBNull.", e)
                    End Try
                End Get
                Set
                    Me(Me.tableSELDALIX_MstClient2.StopPaymentColumn) = value
                End Set
            End Property
            
            ''' <summary>
            ''' As with the other Integer columns, writing the value already held still goes through
            ''' the indexer, so the column events fire for it.
            ''' </summary>
            <DebuggerNonUserCodeAttribute(),  _
             CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Property Suspend() As Integer
                Get
                    Try 
                        Return CType(Me(Me.tableSELDALIX_MstClient2.SuspendColumn),Integer)
                    Catch e As InvalidCastException
                        Throw New StrongTypingException("The value for column 'Suspend' in table 'SELDALIX_MstClient2' is DBNull.", e)
                    End Try
                End Get
                Set
                    Me(Me.tableSELDALIX_MstClient2.SuspendColumn) = value
                End Set
            End Property
            
            ''' <summary>
            ''' A change made inside BeginEdit is not visible to other readers as the current
            ''' version until EndEdit; this property itself does not start or end an edit.
            ''' </summary>
            <DebuggerNonUserCodeAttribute(),  _
             CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Property Legal() As Integer
                Get
                    Try 
                        Return CType(Me(Me.tableSELDALIX_MstClient2.LegalColumn),Integer)
                    Catch e As InvalidCastException
                        Throw New StrongTypingException("The value for column 'Legal' in table 'SELDALIX_MstClient2' is DBNull.", e)
                    End Try
                End Get
                Set
                    Me(Me.tableSELDALIX_MstClient2.LegalColumn) = value
                End Set
            End Property
            
            ''' <summary>
            ''' Last of the Integer status-style columns before the text column that follows; the
            ''' pattern is identical.
            ''' </summary>
            <DebuggerNonUserCodeAttribute(),  _
             CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Property SettleProposal() As Integer
                Get
                    Try 
                        Return CType(Me(Me.tableSELDALIX_MstClient2.SettleProposalColumn),Integer)
                    Catch e As InvalidCastException
                        Throw New StrongTypingException("The value for column 'SettleProposal' in table 'SELDALIX_MstClient2' is DBNull.", e)
                    End Try
                End Get
                Set
                    Me(Me.tableSELDALIX_MstClient2.SettleProposalColumn) = value
                End Set
            End Property
            
            ''' <summary>
            ''' Text column between two Integer columns. Its getter uses string conversion, so a
            ''' boxed number stored in the field would read back as its digits.
            ''' </summary>
            <DebuggerNonUserCodeAttribute(),  _
             CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Property RiskStatus() As String
                Get
                    Try 
                        Return CType(Me(Me.tableSELDALIX_MstClient2.RiskStatusColumn),String)
                    Catch e As InvalidCastException
                        Throw New StrongTypingException("The value for column 'RiskStatus' in table 'SELDALIX_MstClient2' is DBNull.", e)
                    End Try
                End Get
                Set
                    Me(Me.tableSELDALIX_MstClient2.RiskStatusColumn) = value
                End Set
            End Property
            
            ''' <summary>
            ''' Integer again, so fractional or very large amounts cannot be written through this
            ''' property: a Double 1.5 passed under Option Strict Off becomes 2, because halves
            ''' round to even.
            ''' </summary>
            <DebuggerNonUserCodeAttribute(),  _
             CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Property NetWorth() As Integer
                Get
                    Try 
                        Return CType(Me(Me.tableSELDALIX_MstClient2.NetWorthColumn),Integer)
                    Catch e As InvalidCastException
                        Throw New StrongTypingException("The value for column 'NetWorth' in table 'SELDALIX_MstClient2' is DBNull.", e)
                    End Try
                End Get
                Set
                    Me(Me.tableSELDALIX_MstClient2.NetWorthColumn) = value
                End Set
            End Property
            
            ''' <summary>
            ''' Same String pattern; the text is stored and returned exactly as given.
            ''' </summary>
            <DebuggerNonUserCodeAttribute(),  _
             CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Property MrktDepBill() As String
                Get
                    Try 
                        Return CType(Me(Me.tableSELDALIX_MstClient2.MrktDepBillColumn),String)
                    Catch e As InvalidCastException
                        Throw New StrongTypingException("The value for column 'MrktDepBill' in table 'SELDALIX_MstClient2' is DBNull.", e)
                    End Try
                End Get
                Set
                    Me(Me.tableSELDALIX_MstClient2.MrktDepBillColumn) = value
                End Set
            End Property
            
            ''' <summary>
            ''' RelName1 and RelCode1 are separate columns with no link enforced here; setting one
            ''' leaves the other untouched and possibly DBNull.
            ''' </summary>
            <DebuggerNonUserCodeAttribute(),  _
             CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Property RelName1() As String
                Get
                    Try 
                        Return CType(Me(Me.tableSELDALIX_MstClient2.RelName1Column),String)
                    Catch e As InvalidCastException
                        Throw New StrongTypingException("The value for column 'RelName1' in table 'SELDALIX_MstClient2' is DBNull.", e)
                    End Try
                End Get
                Set
                    Me(Me.tableSELDALIX_MstClient2.RelName1Column) = value
                End Set
            End Property
            
            ''' <summary>
            ''' Reading this throws if only RelName1 was filled, so a pair that was filled only in
            ''' part needs its DBNull check per column.
            ''' </summary>
            <DebuggerNonUserCodeAttribute(),  _
             CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Property RelCode1() As String
                Get
                    Try 
                        Return CType(Me(Me.tableSELDALIX_MstClient2.RelCode1Column),String)
                    Catch e As InvalidCastException
                        Throw New StrongTypingException("The value for column 'RelCode1' in table 'SELDALIX_MstClient2' is DBNull.", e)
                    End Try
                End Get
                Set
                    Me(Me.tableSELDALIX_MstClient2.RelCode1Column) = value
                End Set
            End Property
            
            ''' <summary>
            ''' Second name column of the same shape. As with the first, nothing here ties it to a
            ''' matching code value.
            ''' </summary>
            <DebuggerNonUserCodeAttribute(),  _
             CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Property RelName2() As String
                Get
                    Try 
                        Return CType(Me(Me.tableSELDALIX_MstClient2.RelName2Column),String)
                    Catch e As InvalidCastException
                        Throw New StrongTypingException("The value for column 'RelName2' in table 'SELDALIX_MstClient2' is DBNull.", e)
                    End Try
                End Get
                Set
                    ' As with every setter in this row, the write happens immediately on the row's
                    ' current version; undoing it needs RejectChanges or a write of the earlier
                    ' value.
                    Me(Me.tableSELDALIX_MstClient2.RelName2Column) = value
                End Set
            End Property
            
        End Class
        
    End Class
    
End Namespace
