' Wraps rows of the DsProGenFo DataSet in typed classes. Each row class holds a reference to its
' owning typed DataTable and turns that table's column objects into named properties. Every
' property reads and writes the row through the DataRow indexer. Reads cast the stored Object to
' the property's String or Integer type, and a failed cast, such as one on a DBNull cell, is
' rethrown as StrongTypingException naming the column and table. Null handling is split between
' Is...Null methods, which test a cell without casting, and Set...Null methods, which store
' DBNull, so callers test first and only then read the typed property.
Namespace RS_UnitPricing
Partial Public Class DsProGenFo
    Inherits Global.System.Data.DataSet
    
    Partial Public Class SELDALIX_MstJointAcctRow
        Inherits Global.System.Data.DataRow
        
        ''' <summary>
        ''' Typed owning table for this row. Every member below dereferences it to reach its column
        ''' objects, so it must be assigned before any of them runs, or each call fails with
        ''' NullReferenceException.
        ''' </summary>
        Private tableSELDALIX_MstJointAcct As SELDALIX_MstJointAcctDataTable
        
        ''' <summary>
        ''' Stores DBNull.Value in updated_at for the row's current version. The write goes through
        ''' the indexer, so column-change events fire and an Unchanged row becomes Modified. After
        ''' this call a typed read of updated_at fails, so readers should test the cell with IsNull
        ''' on updated_atColumn before reading it.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Sub Setupdated_atNull()
            Me(Me.tableSELDALIX_MstJointAcct.updated_atColumn) = Global.System.Convert.DBNull
        End Sub
        
        ''' <summary>
        ''' Tests updated_ip with DataRow.IsNull on the column object, which inspects the current
        ''' value without casting it. It therefore never raises the StrongTypingException that a
        ''' typed getter would, and it returns True when the cell holds DBNull.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Function Isupdated_ipNull() As Boolean
            ' Passing the column object rather than its name avoids a name lookup on each call,
            ' and the result always refers to this row's own table.
            Return Me.IsNull(Me.tableSELDALIX_MstJointAcct.updated_ipColumn)
        End Function
        
        ''' <summary>
        ''' Counterpart of the check above. After this call Isupdated_ipNull returns True until a
        ''' non-null value is written to updated_ip through the indexer or a typed setter.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Sub Setupdated_ipNull()
            ' Convert.DBNull is the same object as DBNull.Value, so IsNull recognises what this
            ' line stores.
            Me(Me.tableSELDALIX_MstJointAcct.updated_ipColumn) = Global.System.Convert.DBNull
        End Sub
    End Class
    
    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    Partial Public Class SELDALIX_MstClient2Row
        Inherits Global.System.Data.DataRow
        
        ''' <summary>
        ''' Caches the typed owning table once, so every property below can fetch its column object
        ''' without casting Me.Table on each access.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            ' The base constructor must run first, because it attaches the row to the builder's
            ' table, and that is what makes Me.Table available for the cast below.
            MyBase.New(rb)
            ' The cast throws InvalidCastException unless the builder belongs to an
            ' SELDALIX_MstClient2DataTable. The constructor is Friend, so rows are meant to come
            ' from that table's NewRow, not from outside callers.
            Me.tableSELDALIX_MstClient2 = CType(Me.Table,SELDALIX_MstClient2DataTable)
        End Sub
        
        ''' <summary>
        ''' Each property below follows one pattern: the getter casts the cell to the declared type
        ''' inside a Try, and the setter writes the value back through the indexer using the same
        ''' column object.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Property code() As String
            Get
                ' The Try covers only the indexer read and the cast. The InvalidCastException a
                ' null cell causes is rewrapped, and other exceptions pass through unchanged, such
                ' as the one raised when reading the current version of a deleted row.
                Try 
                    Return CType(Me(Me.tableSELDALIX_MstClient2.codeColumn),String)
                Catch e As Global.System.InvalidCastException
                    ' The original exception is kept as InnerException, so the failing cast stays
                    ' visible while debugging, and the message names both the column and the
                    ' table.
                    Throw New Global.System.Data.StrongTypingException("The value for column 'code' in table 'SELDALIX_MstClient2' is DBNull.", e)
                End Try
            End Get
            Set
                ' Writing through the indexer lets the DataRow record the change. An Unchanged row
                ' becomes Modified and column-changing events fire before the value is stored, so
                ' handlers on the table can see or reject it.
                Me(Me.tableSELDALIX_MstClient2.codeColumn) = value
            End Set
        End Property
        
        ''' <summary>
        ''' Held as String, so the getter does no numeric conversion and a caller that needs a
        ''' number must parse the returned text.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Property AnnualIncm() As String
            Get
                Try 
                    Return CType(Me(Me.tableSELDALIX_MstClient2.AnnualIncmColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'AnnualIncm' in table 'SELDALIX_MstClient2' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableSELDALIX_MstClient2.AnnualIncmColumn) = value
            End Set
        End Property
        
        ''' <summary>
        ''' OthIncmDes and OthIncmAmt are separate columns, and writing one never changes the other,
        ''' so each can be null or set on its own.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Property OthIncmDes() As String
            Get
                Try 
                    Return CType(Me(Me.tableSELDALIX_MstClient2.OthIncmDesColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'OthIncmDes' in table 'SELDALIX_MstClient2' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableSELDALIX_MstClient2.OthIncmDesColumn) = value
            End Set
        End Property
        
        ''' <summary>
        ''' Integer property: a null cell and a stored 0 are different states. A null cell throws on
        ''' read instead of returning 0, so test IsNull(OthIncmAmtColumn) first when both states can
        ''' occur.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Property OthIncmAmt() As Integer
            Get
                Try 
                    ' Example: if the cell holds 5000, the getter returns 5000. If it holds
                    ' DBNull.Value, the cast throws InvalidCastException, which the Catch rethrows
                    ' as StrongTypingException with the message naming OthIncmAmt.
                    Return CType(Me(Me.tableSELDALIX_MstClient2.OthIncmAmtColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'OthIncmAmt' in table 'SELDALIX_MstClient2' is DBNull.", e)
                End Try
            End Get
            Set
                ' The Integer is boxed into the cell. Because the parameter is an Integer, this
                ' setter can never store DBNull, so clearing the cell needs an indexer assignment
                ' of Convert.DBNull.
                Me(Me.tableSELDALIX_MstClient2.OthIncmAmtColumn) = value
            End Set
        End Property
        
        ''' <summary>
        ''' Like every String property here, this returns the stored text unchanged, with no
        ''' trimming or case handling.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Property Constitutional() As String
            Get
                Try 
                    Return CType(Me(Me.tableSELDALIX_MstClient2.ConstitutionalColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Constitutional' in table 'SELDALIX_MstClient2' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableSELDALIX_MstClient2.ConstitutionalColumn) = value
            End Set
        End Property
        
        ''' <summary>
        ''' Date-like values in this row are exposed as String. Comparing or sorting two of them is
        ''' therefore textual, so the text 9 sorts after 10 unless the stored format pads its
        ''' digits.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Property DateIncorp() As String
            Get
                Try 
                    Return CType(Me(Me.tableSELDALIX_MstClient2.DateIncorpColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'DateIncorp' in table 'SELDALIX_MstClient2' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableSELDALIX_MstClient2.DateIncorpColumn) = value
            End Set
        End Property
        
        ''' <summary>
        ''' Reads and writes only PlaceIncorp. No property here keeps it consistent with DateIncorp,
        ''' so callers must update both when they belong together.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Property PlaceIncorp() As String
            Get
                Try 
                    Return CType(Me(Me.tableSELDALIX_MstClient2.PlaceIncorpColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'PlaceIncorp' in table 'SELDALIX_MstClient2' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableSELDALIX_MstClient2.PlaceIncorpColumn) = value
            End Set
        End Property
        
        ''' <summary>
        ''' Same String pattern. The declared type fixes what the cast expects, so changing the
        ''' column's DataType in the table requires changing this property's type as well.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Property BizNature() As String
            Get
                Try 
                    Return CType(Me(Me.tableSELDALIX_MstClient2.BizNatureColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'BizNature' in table 'SELDALIX_MstClient2' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableSELDALIX_MstClient2.BizNatureColumn) = value
            End Set
        End Property
        
        ''' <summary>
        ''' AuthCap, PaidupCap and RetainEarn are Integer, so each value is limited to the Int32
        ''' range of -2,147,483,648 to 2,147,483,647, and a larger amount cannot be passed to the
        ''' setter.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Property AuthCap() As Integer
            Get
                Try 
                    ' The cast needs a cell value convertible to Integer. For a column typed Int32
                    ' in the table, the stored boxed Int32 is returned directly.
                    Return CType(Me(Me.tableSELDALIX_MstClient2.AuthCapColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'AuthCap' in table 'SELDALIX_MstClient2' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableSELDALIX_MstClient2.AuthCapColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Property PaidupCap() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableSELDALIX_MstClient2.PaidupCapColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'PaidupCap' in table 'SELDALIX_MstClient2' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableSELDALIX_MstClient2.PaidupCapColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Property RetainEarn() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableSELDALIX_MstClient2.RetainEarnColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'RetainEarn' in table 'SELDALIX_MstClient2' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableSELDALIX_MstClient2.RetainEarnColumn) = value
            End Set
        End Property
        
        ''' <summary>
        ''' AuthDate, PaidupDate and RetainDate are independent String columns. Nothing here ties a
        ''' date to an amount property, and each getter throws only when its own cell is null.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Property AuthDate() As String
            Get
                Try 
                    Return CType(Me(Me.tableSELDALIX_MstClient2.AuthDateColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'AuthDate' in table 'SELDALIX_MstClient2' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableSELDALIX_MstClient2.AuthDateColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Property PaidupDate() As String
            Get
                Try 
                    Return CType(Me(Me.tableSELDALIX_MstClient2.PaidupDateColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'PaidupDate' in table 'SELDALIX_MstClient2' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableSELDALIX_MstClient2.PaidupDateColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Property RetainDate() As String
            Get
                Try 
                    Return CType(Me(Me.tableSELDALIX_MstClient2.RetainDateColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'RetainDate' in table 'SELDALIX_MstClient2' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableSELDALIX_MstClient2.RetainDateColumn) = value
            End Set
        End Property
        
        ''' <summary>
        ''' ECOSID is text, while the ECOS properties that follow are Integer, so reads of this
        ''' group fail separately depending on which cells are null.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Property ECOSID() As String
            Get
                Try 
                    Return CType(Me(Me.tableSELDALIX_MstClient2.ECOSIDColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'ECOSID' in table 'SELDALIX_MstClient2' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableSELDALIX_MstClient2.ECOSIDColumn) = value
            End Set
        End Property
        
        ''' <summary>
        ''' The Integer properties from ECOSLmtChk onwards each read only their own column. A row
        ''' with one of them null can still have all the others read without error.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Property ECOSLmtChk() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableSELDALIX_MstClient2.ECOSLmtChkColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'ECOSLmtChk' in table 'SELDALIX_MstClient2' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableSELDALIX_MstClient2.ECOSLmtChkColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Property ECOSShChk() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableSELDALIX_MstClient2.ECOSShChkColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'ECOSShChk' in table 'SELDALIX_MstClient2' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableSELDALIX_MstClient2.ECOSShChkColumn) = value
            End Set
        End Property
        
        ''' <summary>
        ''' Setters here store whatever Integer is passed. No range or allowed-value check happens
        ''' in this class, so any limits must come from the table's column definitions or the
        ''' caller.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Property ECOSTrd() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableSELDALIX_MstClient2.ECOSTrdColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'ECOSTrd' in table 'SELDALIX_MstClient2' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableSELDALIX_MstClient2.ECOSTrdColumn) = value
            End Set
        End Property
        
        ''' <summary>
        ''' A read costs one indexer lookup and one cast. Repeated reads in a loop repeat both, so
        ''' callers that need a value many times can hold it in a local.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Property LiveQuote() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableSELDALIX_MstClient2.LiveQuoteColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'LiveQuote' in table 'SELDALIX_MstClient2' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableSELDALIX_MstClient2.LiveQuoteColumn) = value
            End Set
        End Property
        
        ''' <summary>
        ''' The run of Integer properties from Active to SettleProposal shares the same rule: test
        ''' IsNull on the column before reading whenever the cell may be null, or catch
        ''' StrongTypingException.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Property Active() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableSELDALIX_MstClient2.ActiveColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Active' in table 'SELDALIX_MstClient2' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableSELDALIX_MstClient2.ActiveColumn) = value
            End Set
        End Property
        
        ''' <summary>
        ''' Reads the current version of the row. After a write and before AcceptChanges, this
        ''' returns the new value, not the one originally loaded.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Property Dormant() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableSELDALIX_MstClient2.DormantColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Dormant' in table 'SELDALIX_MstClient2' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableSELDALIX_MstClient2.DormantColumn) = value
            End Set
        End Property
        
        ''' <summary>
        ''' Same Integer pattern. A failed read throws StrongTypingException, so code that scans
        ''' many rows should check IsNull(DefaulterColumn) rather than rely on exceptions.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Property Defaulter() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableSELDALIX_MstClient2.DefaulterColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Defaulter' in table 'SELDALIX_MstClient2' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableSELDALIX_MstClient2.DefaulterColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Property Bankruptcy() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableSELDALIX_MstClient2.BankruptcyColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Bankruptcy' in table 'SELDALIX_MstClient2' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableSELDALIX_MstClient2.BankruptcyColumn) = value
            End Set
        End Property
        
        ''' <summary>
        ''' Other and OtherDesc are separate columns, and setting one leaves the other's cell,
        ''' including a DBNull, untouched.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Property Other() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableSELDALIX_MstClient2.OtherColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Other' in table 'SELDALIX_MstClient2' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableSELDALIX_MstClient2.OtherColumn) = value
            End Set
        End Property
        
        ''' <summary>
        ''' OtherDesc is typed Integer here, so the getter casts the cell to Integer and returns a
        ''' number, not text.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Property OtherDesc() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableSELDALIX_MstClient2.OtherDescColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'OtherDesc' in table 'SELDALIX_MstClient2' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableSELDALIX_MstClient2.OtherDescColumn) = value
            End Set
        End Property
        
        ''' <summary>
        ''' StopPayment, Suspend, Legal and SettleProposal are read and written independently.
        ''' Setting several of them changes the row once per assignment, each with its own
        ''' column-change events.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Property StopPayment() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableSELDALIX_MstClient2.StopPaymentColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'StopPayment' in table 'SELDALIX_MstClient2' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableSELDALIX_MstClient2.StopPaymentColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Property Suspend() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableSELDALIX_MstClient2.SuspendColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Suspend' in table 'SELDALIX_MstClient2' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableSELDALIX_MstClient2.SuspendColumn) = value
            End Set
        End Property
        
        ''' <summary>
        ''' Same Integer pattern. Within an edit started with BeginEdit, writes are held in the
        ''' proposed version until EndEdit.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Property Legal() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableSELDALIX_MstClient2.LegalColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Legal' in table 'SELDALIX_MstClient2' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableSELDALIX_MstClient2.LegalColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Property SettleProposal() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableSELDALIX_MstClient2.SettleProposalColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'SettleProposal' in table 'SELDALIX_MstClient2' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableSELDALIX_MstClient2.SettleProposalColumn) = value
            End Set
        End Property
        
        ''' <summary>
        ''' RiskStatus is returned as stored text with no mapping to fixed values, so any comparison
        ''' is an exact string comparison done by the caller.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Property RiskStatus() As String
            Get
                Try 
                    Return CType(Me(Me.tableSELDALIX_MstClient2.RiskStatusColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'RiskStatus' in table 'SELDALIX_MstClient2' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableSELDALIX_MstClient2.RiskStatusColumn) = value
            End Set
        End Property
        
        ''' <summary>
        ''' NetWorth is Integer, so it shares the Int32 range limit and the rule that a null cell
        ''' throws on read instead of yielding 0.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Property NetWorth() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableSELDALIX_MstClient2.NetWorthColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'NetWorth' in table 'SELDALIX_MstClient2' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableSELDALIX_MstClient2.NetWorthColumn) = value
            End Set
        End Property
        
        ''' <summary>
        ''' MrktDepBill is a String column, so even numeric-looking content comes back as text.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Property MrktDepBill() As String
            Get
                Try 
                    Return CType(Me(Me.tableSELDALIX_MstClient2.MrktDepBillColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'MrktDepBill' in table 'SELDALIX_MstClient2' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableSELDALIX_MstClient2.MrktDepBillColumn) = value
            End Set
        End Property
        
        ''' <summary>
        ''' RelName1, RelCode1 and RelName2 are separate String columns. Setting one never touches
        ''' the others, and each can be DBNull on its own.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Property RelName1() As String
            Get
                Try 
                    Return CType(Me(Me.tableSELDALIX_MstClient2.RelName1Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'RelName1' in table 'SELDALIX_MstClient2' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableSELDALIX_MstClient2.RelName1Column) = value
            End Set
        End Property
        
        ''' <summary>
        ''' RelCode1 is read by its own column object, so a null RelCode1 throws even when RelName1
        ''' on the same row holds a value.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Property RelCode1() As String
            Get
                Try 
                    Return CType(Me(Me.tableSELDALIX_MstClient2.RelCode1Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'RelCode1' in table 'SELDALIX_MstClient2' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableSELDALIX_MstClient2.RelCode1Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Property RelName2() As String
            Get
                Try 
                    Return CType(Me(Me.tableSELDALIX_MstClient2.RelName2Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'RelName2' in table 'SELDALIX_MstClient2' is DBNull.", e)
                End Try
            End Get
            Set
                ' As with every setter here, this property does not validate the value. The
                ' DataRow indexer applies the column's own rules, such as MaxLength for strings or
                ' a ReadOnly flag, and throws if they are broken.
                Me(Me.tableSELDALIX_MstClient2.RelName2Column) = value
            End Set
        End Property
        
    End Class
    
End Class
End Namespace
