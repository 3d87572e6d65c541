' Supplies the typed row and event-argument classes of a typed DataSet. Two row classes turn
' column reads and writes into properties, and a series of EventArgs classes each pair one typed
' row with the DataRowAction that describes a change to it. Each column accessor reaches its cell
' through a DataColumn held by the row's typed table, so the DataRow indexer Me(column) does the
' actual storage. Columns that may hold DBNull are read inside a Try that turns the
' InvalidCastException into a StrongTypingException, so callers test IsXNull before reading and
' call SetXNull to clear. The attachment row reaches its parent notification row through a parent
' relation looked up by name.
Option Strict Off
Option Explicit On

Imports System
Imports System.Data


Namespace RS_GarleNo
    
    Partial Public Class dsCALSAVOGeneral
        Inherits System.Data.DataSet
        
        Partial Public Class _EmailNotificationAttachmentsRow
            Inherits System.Data.DataRow
            
            ''' <summary>
            ''' Filename reads its cell with a bare CType and no Try, so a DBNull value is not
            ''' translated and reaches the caller as the InvalidCastException raised by the
            ''' conversion, not as StrongTypingException.
            ''' </summary>
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Property Filename() As String
                Get
                    ' Indexing by the DataColumn reads the row's Default version, which is the
                    ' proposed value while the row is being edited and the current value
                    ' otherwise.
                    Return CType(Me(Me.table_EmailNotificationAttachments.FilenameColumn),String)
                End Get
                Set
                    ' The assignment goes through the DataRow indexer, which converts the value to
                    ' the column's DataType and raises the table's column-change events, so an
                    ' unconvertible value throws here rather than being stored.
                    Me(Me.table_EmailNotificationAttachments.FilenameColumn) = value
                End Set
            End Property
            
            ''' <summary>
            ''' Attachment holds binary content as a Byte array; reading it while the cell is DBNull
            ''' fails the cast, which the Try below reports as StrongTypingException, so call
            ''' IsAttachmentNull first.
            ''' </summary>
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Property Attachment() As Byte()
                Get
                    Try 
                        ' Only InvalidCastException is caught; any other failure, such as
                        ' DeletedRowInaccessibleException when the row is deleted, reaches the
                        ' caller unchanged.
                        Return CType(Me(Me.table_EmailNotificationAttachments.AttachmentColumn),Byte())
                    Catch e As System.InvalidCastException
                        ' The caught exception becomes the InnerException, so the underlying
                        ' conversion failure stays visible when debugging.
                        Throw New System.Data.StrongTypingException("The value for column 'Attachment' in table '_EmailNotificationAttachments' is DBNu"& _ 
                                "ll.", e)
                    End Try
                End Get
                Set
                    ' To clear the value use SetAttachmentNull rather than assigning a zero-length
                    ' array, because IsAttachmentNull reports True only for DBNull.
                    Me(Me.table_EmailNotificationAttachments.AttachmentColumn) = value
                End Set
            End Property
            
            ''' <summary>
            ''' Navigates from an attachment to its owning notification row through the parent
            ''' relation named fk_EmailNotificationAttachments_Id. The name is looked up in
            ''' Table.ParentRelations on every call, so renaming that relation requires changing
            ''' both string literals below.
            ''' </summary>
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Property _EmailNotificationRow() As _EmailNotificationRow
                Get
                    ' GetParentRow follows this row's foreign-key values to the parent table and
                    ' returns Nothing when no parent row has matching key values.
                    Return CType(Me.GetParentRow(Me.Table.ParentRelations("fk_EmailNotificationAttachments_Id")),_EmailNotificationRow)
                End Get
                Set
                    ' SetParentRow copies the key values of the given parent into this row's
                    ' foreign-key columns, so the link is stored in this child row and not in the
                    ' parent.
                    Me.SetParentRow(value, Me.Table.ParentRelations("fk_EmailNotificationAttachments_Id"))
                End Set
            End Property
            
            ''' <summary>
            ''' Pairs with the Attachment getter: True here means reading Attachment would throw
            ''' StrongTypingException.
            ''' </summary>
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Function IsAttachmentNull() As Boolean
                ' DataRow.IsNull checks the same Default version that the indexer reads, so its
                ' answer agrees with what the getter would see.
                Return Me.IsNull(Me.table_EmailNotificationAttachments.AttachmentColumn)
            End Function
            
            ''' <summary>
            ''' Clears the attachment by storing DBNull. Afterwards IsAttachmentNull returns True
            ''' and the getter throws until a new array is assigned.
            ''' </summary>
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Sub SetAttachmentNull()
                ' System.Convert.DBNull is the DBNull.Value singleton, which DataRow treats as an
                ' empty cell.
                Me(Me.table_EmailNotificationAttachments.AttachmentColumn) = System.Convert.DBNull
            End Sub
        End Class
        
        '''<summary>
        '''Represents strongly named DataRow class.
        '''</summary>
        Partial Public Class pConvertNoToLetterRow
            Inherits System.Data.DataRow
            
            ''' <summary>
            ''' Typed table that owns this row. It is cached once in the constructor so each
            ''' accessor reaches LetterColumn without recasting Me.Table.
            ''' </summary>
            Private tablepConvertNoToLetter As pConvertNoToLetterDataTable
            
            ''' <summary>
            ''' The constructor is Friend and takes a DataRowBuilder, which only the table's
            ''' row-creation machinery supplies. Code outside the assembly therefore obtains rows
            ''' from the table instead of constructing them.
            ''' </summary>
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Friend Sub New(ByVal rb As System.Data.DataRowBuilder)
                ' The base constructor must run first, because it attaches the row to its table
                ' and Me.Table is not usable before that.
                MyBase.New(rb)
                ' The cast assumes the builder came from a pConvertNoToLetterDataTable; a row
                ' built for any other table type would throw InvalidCastException here.
                Me.tablepConvertNoToLetter = CType(Me.Table,pConvertNoToLetterDataTable)
            End Sub
            
            ''' <summary>
            ''' Letter maps a string column; DBNull is reported through StrongTypingException by the
            ''' Try below, so test IsLetterNull before reading.
            ''' </summary>
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Property Letter() As String
                Get
                    Try 
                        ' With Option Strict Off, CType converts non-string values such as numbers
                        ' to text instead of rejecting them, so the catch is reached mainly when
                        ' the cell holds DBNull.
                        Return CType(Me(Me.tablepConvertNoToLetter.LetterColumn),String)
                    Catch e As System.InvalidCastException
                        ' Wrapping keeps error handling uniform with the other typed columns:
                        ' callers either catch StrongTypingException or avoid it through
                        ' IsLetterNull.
                        Throw New System.Data.StrongTypingException("The value for column 'Letter' in table 'pConvertNoToLetter' is DBNull.", e)
                    End Try
                End Get
                Set
                    ' Writing through the indexer validates the value against the column and
                    ' raises the table's change events, so a write can throw for a value the
                    ' column does not accept.
                    Me(Me.tablepConvertNoToLetter.LetterColumn) = value
                End Set
            End Property
            
            ''' <summary>
            ''' Lets callers branch on an empty Letter without triggering the exception path in the
            ''' getter.
            ''' </summary>
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Function IsLetterNull() As Boolean
                ' Returns True only for DBNull; an empty string counts as a value and is returned
                ' normally by the getter.
                Return Me.IsNull(Me.tablepConvertNoToLetter.LetterColumn)
            End Function
            
            ''' <summary>
            ''' Empties the Letter cell. It is the only accessor here that stores DBNull
            ''' deliberately.
            ''' </summary>
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Sub SetLetterNull()
                ' After this write the Letter getter throws StrongTypingException until a string
                ' is assigned again.
                Me(Me.tablepConvertNoToLetter.LetterColumn) = System.Convert.DBNull
            End Sub
        End Class
        
        '''<summary>
        '''Row event argument class
        '''</summary>
        <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Class aaDORDAVIOEmailAddCalsavoRowChangeEvent
            Inherits System.EventArgs
            
            ''' <summary>
            ''' Row whose change is being reported. It is assigned only in the constructor and
            ''' exposed read-only through Row.
            ''' </summary>
            Private eventRow As aaDORDAVIOEmailAddCalsavoRow
            
            ''' <summary>
            ''' Kind of change, as a DataRowAction value such as Add (16), Change (2) or Delete (1).
            ''' </summary>
            Private eventAction As System.Data.DataRowAction
            
            ''' <summary>
            ''' Neither parameter is validated, so a Nothing row or any action value is stored
            ''' exactly as passed.
            ''' </summary>
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Sub New(ByVal row As aaDORDAVIOEmailAddCalsavoRow, ByVal action As System.Data.DataRowAction)
                ' EventArgs carries no state of its own, so calling its constructor only completes
                ' the base-class chain.
                MyBase.New
                Me.eventRow = row
                Me.eventAction = action
            End Sub
            
            ''' <summary>
            ''' Returns the row object itself, not a snapshot of its values.
            ''' </summary>
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property Row() As aaDORDAVIOEmailAddCalsavoRow
                Get
                    Return Me.eventRow
                End Get
            End Property
            
            ''' <summary>
            ''' DataRowAction is a flags enumeration, so a handler can test several kinds at once.
            ''' For example, (Action And (DataRowAction.Add Or DataRowAction.Change)) &lt;&gt; 0 is
            ''' True for Add (16) and Change (2) but False for Delete (1).
            ''' </summary>
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property Action() As System.Data.DataRowAction
                Get
                    Return Me.eventAction
                End Get
            End Property
        End Class
        
        '''<summary>
        '''Row event argument class
        '''</summary>
        <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Class aaDORDAVIOGrpValidationCalsavoRowChangeEvent
            Inherits System.EventArgs
            
            ''' <summary>
            ''' Same shape as the e-mail argument above: the aaDORDAVIOGrpValidationCalsavoRow and its action
            ''' are captured once and exposed read-only.
            ''' </summary>
            Private eventRow As aaDORDAVIOGrpValidationCalsavoRow
            
            ''' <summary>
            ''' Rollback (4) appears when RejectChanges undoes a pending change to the row, and
            ''' Commit (8) appears when AcceptChanges accepts it.
            ''' </summary>
            Private eventAction As System.Data.DataRowAction
            
            ''' <summary>
            ''' Arguments are stored in the order given. Nothing here ties action to the row's
            ''' RowState, so the two agree only as far as the raising code makes them.
            ''' </summary>
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Sub New(ByVal row As aaDORDAVIOGrpValidationCalsavoRow, ByVal action As System.Data.DataRowAction)
                MyBase.New
                Me.eventRow = row
                Me.eventAction = action
            End Sub
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property Row() As aaDORDAVIOGrpValidationCalsavoRow
                Get
                    ' To see values as they were before a change, a handler can read Row(column,
                    ' DataRowVersion.Original). An Added row has no Original version, so that read
                    ' throws when Action is Add.
                    Return Me.eventRow
                End Get
            End Property
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property Action() As System.Data.DataRowAction
                Get
                    ' DataRowAction.Nothing is the zero value, which is also what the VB literal
                    ' Nothing converts to, so the test Action = Nothing matches only that case.
                    Return Me.eventAction
                End Get
            End Property
        End Class
        
        '''<summary>
        '''Row event argument class
        '''</summary>
        <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Class aaDORDAVIOSendTrusteeRepCalsavoRowChangeEvent
            Inherits System.EventArgs
            
            ''' <summary>
            ''' Holds the aaDORDAVIOSendTrusteeRepCalsavoRow the change applies to. It is set only by the
            ''' constructor and has no setter.
            ''' </summary>
            Private eventRow As aaDORDAVIOSendTrusteeRepCalsavoRow
            
            ''' <summary>
            ''' Set together with eventRow and never changed afterwards, so Row and Action always
            ''' describe the same notification.
            ''' </summary>
            Private eventAction As System.Data.DataRowAction
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Sub New(ByVal row As aaDORDAVIOSendTrusteeRepCalsavoRow, ByVal action As System.Data.DataRowAction)
                MyBase.New
                Me.eventRow = row
                Me.eventAction = action
            End Sub
            
            ''' <summary>
            ''' Typed as aaDORDAVIOSendTrusteeRepCalsavoRow, so handlers reach its columns through
            ''' typed properties without casting from DataRow.
            ''' </summary>
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property Row() As aaDORDAVIOSendTrusteeRepCalsavoRow
                Get
                    Return Me.eventRow
                End Get
            End Property
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property Action() As System.Data.DataRowAction
                Get
                    ' During Load the action can be ChangeOriginal (32) or
                    ' ChangeCurrentAndOriginal (64) instead of Change (2), so a test for Change
                    ' alone misses those cases.
                    Return Me.eventAction
                End Get
            End Property
        End Class
        
        '''<summary>
        '''Row event argument class
        '''</summary>
        <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Class aaDORDAVIOTrusteeEmailCalsavoRowChangeEvent
            Inherits System.EventArgs
            
            ''' <summary>
            ''' Holds the aaDORDAVIOTrusteeEmailCalsavoRow the change applies to. It is set only by the
            ''' constructor, which does not reject Nothing.
            ''' </summary>
            Private eventRow As aaDORDAVIOTrusteeEmailCalsavoRow
            
            ''' <summary>
            ''' Together with eventRow, this is the argument's entire state; the class declares no
            ''' other fields.
            ''' </summary>
            Private eventAction As System.Data.DataRowAction
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Sub New(ByVal row As aaDORDAVIOTrusteeEmailCalsavoRow, ByVal action As System.Data.DataRowAction)
                MyBase.New
                ' Stores the reference passed in, so later edits to that row are visible through
                ' Row.
                Me.eventRow = row
                Me.eventAction = action
            End Sub
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property Row() As aaDORDAVIOTrusteeEmailCalsavoRow
                Get
                    ' Because no copy is taken, two handlers reading Row see each other's edits.
                    Return Me.eventRow
                End Get
            End Property
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property Action() As System.Data.DataRowAction
                Get
                    ' Compare with the enumeration members rather than numeric literals; the flags
                    ' layout makes masks such as Delete Or Rollback meaningful.
                    Return Me.eventAction
                End Get
            End Property
        End Class
        
        '''<summary>
        '''Row event argument class
        '''</summary>
        <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Class aaDORDAVIORepWizCalsavoRowChangeEvent
            Inherits System.EventArgs
            
            ''' <summary>
            ''' Holds the aaDORDAVIORepWizCalsavoRow the change applies to. It is the live row, so its values
            ''' may differ from when the event was raised if a handler edits it.
            ''' </summary>
            Private eventRow As aaDORDAVIORepWizCalsavoRow
            
            ''' <summary>
            ''' When the row was removed, this holds Delete (1). The row object itself remains
            ''' reachable through Row even though its current values may not be.
            ''' </summary>
            Private eventAction As System.Data.DataRowAction
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Sub New(ByVal row As aaDORDAVIORepWizCalsavoRow, ByVal action As System.Data.DataRowAction)
                MyBase.New
                Me.eventRow = row
                Me.eventAction = action
            End Sub
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property Row() As aaDORDAVIORepWizCalsavoRow
                Get
                    ' Typed as aaDORDAVIORepWizCalsavoRow, so no cast is needed to reach its typed
                    ' columns.
                    Return Me.eventRow
                End Get
            End Property
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property Action() As System.Data.DataRowAction
                Get
                    ' Returns the value captured at construction, unaffected by any later change
                    ' to the row's RowState.
                    Return Me.eventAction
                End Get
            End Property
        End Class
        
        '''<summary>
        '''Row event argument class
        '''</summary>
        <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Class GeneralLookUpRowChangeEvent
            Inherits System.EventArgs
            
            ''' <summary>
            ''' Row reported by this argument; with no setter, a handler cannot redirect the event
            ''' to another row.
            ''' </summary>
            Private eventRow As GeneralLookUpRow
            
            ''' <summary>
            ''' Action for GeneralLookUpRow changes; Add (16) means the row has just joined its
            ''' table.
            ''' </summary>
            Private eventAction As System.Data.DataRowAction
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Sub New(ByVal row As GeneralLookUpRow, ByVal action As System.Data.DataRowAction)
                MyBase.New
                Me.eventRow = row
                Me.eventAction = action
            End Sub
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property Row() As GeneralLookUpRow
                Get
                    ' The returned row belongs to the GeneralLookUp table, whose typed columns are
                    ' reachable from it directly.
                    Return Me.eventRow
                End Get
            End Property
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property Action() As System.Data.DataRowAction
                Get
                    ' Read-only, so every handler in a chain sees the same action value.
                    Return Me.eventAction
                End Get
            End Property
        End Class
        
        '''<summary>
        '''Row event argument class
        '''</summary>
        <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Class paaDORDAVIORepWizLookUpRowChangeEvent
            Inherits System.EventArgs
            
            ''' <summary>
            ''' Holds the paaDORDAVIORepWizLookUpRow the change applies to. It is fixed for the life of
            ''' the argument.
            ''' </summary>
            Private eventRow As paaDORDAVIORepWizLookUpRow
            
            ''' <summary>
            ''' Holds the kind of change, such as Commit (8) once AcceptChanges has run on the row.
            ''' </summary>
            Private eventAction As System.Data.DataRowAction
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Sub New(ByVal row As paaDORDAVIORepWizLookUpRow, ByVal action As System.Data.DataRowAction)
                MyBase.New
                Me.eventRow = row
                Me.eventAction = action
            End Sub
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property Row() As paaDORDAVIORepWizLookUpRow
                Get
                    ' Handlers should test for Nothing if the raising code can pass an empty row,
                    ' since the constructor does not reject one.
                    Return Me.eventRow
                End Get
            End Property
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property Action() As System.Data.DataRowAction
                Get
                    ' Flag tests work as elsewhere; for example, Action And DataRowAction.Rollback
                    ' is nonzero only after RejectChanges.
                    Return Me.eventAction
                End Get
            End Property
        End Class
        
        '''<summary>
        '''Row event argument class
        '''</summary>
        <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Class paaDORDAVIORepWizCALSAVOSelectUngroupReportIDRowChangeEvent
            Inherits System.EventArgs
            
            ''' <summary>
            ''' Holds the paaDORDAVIORepWizCALSAVOSelectUngroupReportIDRow the change applies to. It is set
            ''' only by the constructor.
            ''' </summary>
            Private eventRow As paaDORDAVIORepWizCALSAVOSelectUngroupReportIDRow
            
            ''' <summary>
            ''' Holds the change kind for the row; Delete (1) and Change (2) are the common values
            ''' from edits made in code.
            ''' </summary>
            Private eventAction As System.Data.DataRowAction
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Sub New(ByVal row As paaDORDAVIORepWizCALSAVOSelectUngroupReportIDRow, ByVal action As System.Data.DataRowAction)
                MyBase.New
                Me.eventRow = row
                Me.eventAction = action
            End Sub
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property Row() As paaDORDAVIORepWizCALSAVOSelectUngroupReportIDRow
                Get
                    ' Returns the typed row, so handlers read its columns through properties
                    ' rather than the untyped indexer.
                    Return Me.eventRow
                End Get
            End Property
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property Action() As System.Data.DataRowAction
                Get
                    ' For a deleted row, the values before deletion remain readable through
                    ' DataRowVersion.Original when the row had been accepted before.
                    Return Me.eventAction
                End Get
            End Property
        End Class
        
        '''<summary>
        '''Row event argument class
        '''</summary>
        <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Class _ReportWizardTreeRowChangeEvent
            Inherits System.EventArgs
            
            ''' <summary>
            ''' Row of the _ReportWizardTree table that the change applies to; assigned only in the
            ''' constructor.
            ''' </summary>
            Private eventRow As _ReportWizardTreeRow
            
            ''' <summary>
            ''' Action describing that change; Add (16) means the tree row has just been inserted
            ''' into its table.
            ''' </summary>
            Private eventAction As System.Data.DataRowAction
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Sub New(ByVal row As _ReportWizardTreeRow, ByVal action As System.Data.DataRowAction)
                MyBase.New
                Me.eventRow = row
                Me.eventAction = action
            End Sub
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property Row() As _ReportWizardTreeRow
                Get
                    ' Returns the row itself, so a handler that edits it changes the data held in
                    ' the table.
                    Return Me.eventRow
                End Get
            End Property
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property Action() As System.Data.DataRowAction
                Get
                    ' A handler that reacts only to accepted data can filter on Commit (8) and
                    ' ignore Add and Change.
                    Return Me.eventAction
                End Get
            End Property
        End Class
        
        '''<summary>
        '''Row event argument class
        '''</summary>
        <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Class aaDORDAVIORptTypeCALSAVORowChangeEvent
            Inherits System.EventArgs
            
            ''' <summary>
            ''' Holds the aaDORDAVIORptTypeCALSAVORow the change applies to. It is set only by the
            ''' constructor and has no setter.
            ''' </summary>
            Private eventRow As aaDORDAVIORptTypeCALSAVORow
            
            ''' <summary>
            ''' Change kind for the report-type row; combined with eventRow, it is the argument's
            ''' whole state.
            ''' </summary>
            Private eventAction As System.Data.DataRowAction
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Sub New(ByVal row As aaDORDAVIORptTypeCALSAVORow, ByVal action As System.Data.DataRowAction)
                MyBase.New
                Me.eventRow = row
                Me.eventAction = action
            End Sub
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property Row() As aaDORDAVIORptTypeCALSAVORow
                Get
                    ' Returns the typed aaDORDAVIORptTypeCALSAVORow with its column properties.
                    Return Me.eventRow
                End Get
            End Property
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property Action() As System.Data.DataRowAction
                Get
                    ' Reading Action has no side effects and can be repeated freely within a
                    ' handler.
                    Return Me.eventAction
                End Get
            End Property
        End Class
        
        '''<summary>
        '''Row event argument class
        '''</summary>
        <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Class paaDORDAVIORptTypeSelectByAssociateByRptTypeRowChangeEvent
            Inherits System.EventArgs
            
            ''' <summary>
            ''' Holds the paaDORDAVIORptTypeSelectByAssociateByRptTypeRow the change applies to. It is
            ''' fixed for the life of the argument.
            ''' </summary>
            Private eventRow As paaDORDAVIORptTypeSelectByAssociateByRptTypeRow
            
            ''' <summary>
            ''' Kind of change to the row; ChangeCurrentAndOriginal (64) indicates both versions
            ''' were overwritten, for example by Load with OverwriteChanges.
            ''' </summary>
            Private eventAction As System.Data.DataRowAction
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Sub New(ByVal row As paaDORDAVIORptTypeSelectByAssociateByRptTypeRow, ByVal action As System.Data.DataRowAction)
                MyBase.New
                Me.eventRow = row
                Me.eventAction = action
            End Sub
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property Row() As paaDORDAVIORptTypeSelectByAssociateByRptTypeRow
                Get
                    ' Returns the captured row; its RowState, not this argument, tells whether the
                    ' change is still pending.
                    Return Me.eventRow
                End Get
            End Property
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property Action() As System.Data.DataRowAction
                Get
                    ' Returns the action captured at construction, even if the row has changed
                    ' since.
                    Return Me.eventAction
                End Get
            End Property
        End Class
        
        '''<summary>
        '''Row event argument class
        '''</summary>
        <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Class aaDORDAVIORptWizardTemplateSaveRowChangeEvent
            Inherits System.EventArgs
            
            ''' <summary>
            ''' Holds the aaDORDAVIORptWizardTemplateSaveRow the change applies to. It is the live row,
            ''' so reading a deleted one throws.
            ''' </summary>
            Private eventRow As aaDORDAVIORptWizardTemplateSaveRow
            
            ''' <summary>
            ''' Change kind for the template row; Rollback (4) signals that pending edits were
            ''' discarded.
            ''' </summary>
            Private eventAction As System.Data.DataRowAction
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Sub New(ByVal row As aaDORDAVIORptWizardTemplateSaveRow, ByVal action As System.Data.DataRowAction)
                MyBase.New
                Me.eventRow = row
                Me.eventAction = action
            End Sub
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property Row() As aaDORDAVIORptWizardTemplateSaveRow
                Get
                    ' Typed as aaDORDAVIORptWizardTemplateSaveRow, so its columns are available
                    ' through properties.
                    Return Me.eventRow
                End Get
            End Property
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property Action() As System.Data.DataRowAction
                Get
                    ' Use masks when several kinds need the same handling; for example, Add Or
                    ' Change covers new and edited templates.
                    Return Me.eventAction
                End Get
            End Property
        End Class
        
        '''<summary>
        '''Row event argument class
        '''</summary>
        <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Class aaDORDAVIORptDataDependencyListRowChangeEvent
            Inherits System.EventArgs
            
            ''' <summary>
            ''' Holds the aaDORDAVIORptDataDependencyListRow the change applies to. It is set only by the
            ''' constructor.
            ''' </summary>
            Private eventRow As aaDORDAVIORptDataDependencyListRow
            
            ''' <summary>
            ''' Change kind for the dependency-list row, such as Delete (1) when the row is removed.
            ''' </summary>
            Private eventAction As System.Data.DataRowAction
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Sub New(ByVal row As aaDORDAVIORptDataDependencyListRow, ByVal action As System.Data.DataRowAction)
                MyBase.New
                Me.eventRow = row
                Me.eventAction = action
            End Sub
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property Row() As aaDORDAVIORptDataDependencyListRow
                Get
                    ' Returns the row of the dependency list table that the change concerns.
                    Return Me.eventRow
                End Get
            End Property
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property Action() As System.Data.DataRowAction
                Get
                    ' Commit (8) here means AcceptChanges has made the row's current values its
                    ' original values.
                    Return Me.eventAction
                End Get
            End Property
        End Class
        
        '''<summary>
        '''Row event argument class
        '''</summary>
        <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Class aaDORDAVIOPriceChangeLimitCalsavoRowChangeEvent
            Inherits System.EventArgs
            
            ''' <summary>
            ''' Holds the aaDORDAVIOPriceChangeLimitCalsavoRow the change applies to. It is fixed for the
            ''' life of the argument.
            ''' </summary>
            Private eventRow As aaDORDAVIOPriceChangeLimitCalsavoRow
            
            ''' <summary>
            ''' Change kind for the price-change limit row; Change (2) is the value for an ordinary
            ''' field edit.
            ''' </summary>
            Private eventAction As System.Data.DataRowAction
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Sub New(ByVal row As aaDORDAVIOPriceChangeLimitCalsavoRow, ByVal action As System.Data.DataRowAction)
                MyBase.New
                Me.eventRow = row
                Me.eventAction = action
            End Sub
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property Row() As aaDORDAVIOPriceChangeLimitCalsavoRow
                Get
                    ' Gives typed access to the limit row's columns through its properties.
                    Return Me.eventRow
                End Get
            End Property
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property Action() As System.Data.DataRowAction
                Get
                    ' Compare with DataRowAction members rather than numbers, since the
                    ' enumeration uses single-bit values.
                    Return Me.eventAction
                End Get
            End Property
        End Class
        
        '''<summary>
        '''Row event argument class
        '''</summary>
        <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Class _CollateParamRowChangeEvent
            Inherits System.EventArgs
            
            ''' <summary>
            ''' Row of the _CollateParam table that the change applies to.
            ''' </summary>
            Private eventRow As _CollateParamRow
            
            ''' <summary>
            ''' Change kind; Add (16) means the parameter row has just been added to its table.
            ''' </summary>
            Private eventAction As System.Data.DataRowAction
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Sub New(ByVal row As _CollateParamRow, ByVal action As System.Data.DataRowAction)
                MyBase.New
                Me.eventRow = row
                Me.eventAction = action
            End Sub
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property Row() As _CollateParamRow
                Get
                    ' Returns the live row, so reading it after further edits shows the newest
                    ' values.
                    Return Me.eventRow
                End Get
            End Property
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property Action() As System.Data.DataRowAction
                Get
                    ' Commit (8) and Rollback (4) report AcceptChanges and RejectChanges rather
                    ' than edits to the values.
                    Return Me.eventAction
                End Get
            End Property
        End Class
        
        '''<summary>
        '''Row event argument class
        '''</summary>
        <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Class _CollateParamSettingRowChangeEvent
            Inherits System.EventArgs
            
            ''' <summary>
            ''' Row of the _CollateParamSetting table that the change applies to.
            ''' </summary>
            Private eventRow As _CollateParamSettingRow
            
            ''' <summary>
            ''' Change kind for the setting row, as a DataRowAction flag value.
            ''' </summary>
            Private eventAction As System.Data.DataRowAction
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Sub New(ByVal row As _CollateParamSettingRow, ByVal action As System.Data.DataRowAction)
                MyBase.New
                Me.eventRow = row
                Me.eventAction = action
            End Sub
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property Row() As _CollateParamSettingRow
                Get
                    ' Returns the typed _CollateParamSettingRow for property access to its
                    ' columns.
                    Return Me.eventRow
                End Get
            End Property
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property Action() As System.Data.DataRowAction
                Get
                    ' A test such as Action = DataRowAction.Delete matches only deletions, because
                    ' each kind occupies its own bit.
                    Return Me.eventAction
                End Get
            End Property
        End Class
        
        '''<summary>
        '''Row event argument class
        '''</summary>
        <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Class sp_CollateParamInsertUpdateRowChangeEvent
            Inherits System.EventArgs
            
            ''' <summary>
            ''' Row of the sp_CollateParamInsertUpdate table that the change applies to.
            ''' </summary>
            Private eventRow As sp_CollateParamInsertUpdateRow
            
            ''' <summary>
            ''' Change kind; Add (16) is reported when a result row is inserted into the table.
            ''' </summary>
            Private eventAction As System.Data.DataRowAction
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Sub New(ByVal row As sp_CollateParamInsertUpdateRow, ByVal action As System.Data.DataRowAction)
                MyBase.New
                Me.eventRow = row
                Me.eventAction = action
            End Sub
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property Row() As sp_CollateParamInsertUpdateRow
                Get
                    ' Returns the typed row, so its values are reachable without casting.
                    Return Me.eventRow
                End Get
            End Property
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property Action() As System.Data.DataRowAction
                Get
                    ' Read-only, so handlers cannot rewrite the action for later handlers.
                    Return Me.eventAction
                End Get
            End Property
        End Class
        
        '''<summary>
        '''Row event argument class
        '''</summary>
        <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Class aaDORDAVIOSqlEnqCalsavoRowChangeEvent
            Inherits System.EventArgs
            
            ''' <summary>
            ''' Holds the aaDORDAVIOSqlEnqCalsavoRow the change applies to. It is fixed for the life of the
            ''' argument.
            ''' </summary>
            Private eventRow As aaDORDAVIOSqlEnqCalsavoRow
            
            ''' <summary>
            ''' Change kind for the enquiry row, such as Change (2) after one of its fields is
            ''' edited.
            ''' </summary>
            Private eventAction As System.Data.DataRowAction
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Sub New(ByVal row As aaDORDAVIOSqlEnqCalsavoRow, ByVal action As System.Data.DataRowAction)
                MyBase.New
                Me.eventRow = row
                Me.eventAction = action
            End Sub
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property Row() As aaDORDAVIOSqlEnqCalsavoRow
                Get
                    ' Returns the typed aaDORDAVIOSqlEnqCalsavoRow.
                    Return Me.eventRow
                End Get
            End Property
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property Action() As System.Data.DataRowAction
                Get
                    ' Action And DataRowAction.Delete is nonzero only when the event reports a
                    ' removal.
                    Return Me.eventAction
                End Get
            End Property
        End Class
        
        '''<summary>
        '''Row event argument class
        '''</summary>
        <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Class _RptMailListRowChangeEvent
            Inherits System.EventArgs
            
            ''' <summary>
            ''' Row of the _RptMailList table that the change applies to.
            ''' </summary>
            Private eventRow As _RptMailListRow
            
            ''' <summary>
            ''' Change kind for the mail-list row; Delete (1) means the entry was removed.
            ''' </summary>
            Private eventAction As System.Data.DataRowAction
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Sub New(ByVal row As _RptMailListRow, ByVal action As System.Data.DataRowAction)
                MyBase.New
                Me.eventRow = row
                Me.eventAction = action
            End Sub
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property Row() As _RptMailListRow
                Get
                    ' Returns the live row; after a deletion, its current values are not readable.
                    Return Me.eventRow
                End Get
            End Property
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property Action() As System.Data.DataRowAction
                Get
                    ' Returns the stored action; it does not reread the row's RowState.
                    Return Me.eventAction
                End Get
            End Property
        End Class
        
        '''<summary>
        '''Row event argument class
        '''</summary>
        <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Class _RptWidgetUserRowChangeEvent
            Inherits System.EventArgs
            
            ''' <summary>
            ''' Row of the _RptWidgetUser table that the change applies to.
            ''' </summary>
            Private eventRow As _RptWidgetUserRow
            
            ''' <summary>
            ''' Change kind for the widget-user row, as a DataRowAction value.
            ''' </summary>
            Private eventAction As System.Data.DataRowAction
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Sub New(ByVal row As _RptWidgetUserRow, ByVal action As System.Data.DataRowAction)
                MyBase.New
                Me.eventRow = row
                Me.eventAction = action
            End Sub
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property Row() As _RptWidgetUserRow
                Get
                    ' Returns the typed _RptWidgetUserRow, so handlers use its column properties
                    ' directly.
                    Return Me.eventRow
                End Get
            End Property
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property Action() As System.Data.DataRowAction
                Get
                    ' Commit (8) indicates that the user row's pending change has been accepted.
                    Return Me.eventAction
                End Get
            End Property
        End Class
        
        '''<summary>
        '''Row event argument class
        '''</summary>
        <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Partial Public Class _RptWidgetRowChangeEvent
            Inherits System.EventArgs
            
        End Class
        
    End Class
    
End Namespace
