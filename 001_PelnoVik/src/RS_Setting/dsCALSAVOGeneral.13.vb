' Typed row and table classes for a dataset: each row class reads and writes its cells through the
' column objects of its owning table, and the table class turns base delete notifications into
' typed events and publishes an XML schema for itself. Every row constructor casts the row's table
' to the matching typed table and caches it, so each property getter and setter depends on that
' cached field. Most row getters cast the cell value directly. The _ReportWizardTreeRow getters
' instead turn a failed cast into a StrongTypingException and come with IsXNull and SetXNull pairs
' for their nullable columns. The schema method reuses a dataset schema that is already registered
' before it adds a new one.
Option Strict Off
Option Explicit On

Imports System

Namespace RS_Setting
Partial Public Class dsCALSAVOGeneral
    Inherits Global.System.Data.DataSet
    
    Partial Public Class aaDORDAVIORepWizCalsavoDataTable
        Inherits Global.System.Data.TypedTableBase(Of aaDORDAVIORepWizCalsavoRow)
        
        ''' <summary>
        ''' Raises the typed RowDeleted event after the base table has finished its own deletion
        ''' handling, wrapping the deleted row and the change action so handlers get a typed row
        ''' instead of a plain DataRow.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Protected Overrides Sub OnRowDeleted(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            ' The base call runs first so that base handlers and the table's own bookkeeping
            ' finish before typed subscribers run.
            MyBase.OnRowDeleted(e)
            ' Checks the event's backing delegate so that no event-args object is built, and no
            ' cast is attempted, when nothing is subscribed.
            If (Not (Me.aaDORDAVIORepWizCalsavoRowDeletedEvent) Is Nothing) Then
                ' The cast assumes every row in this table is an aaDORDAVIORepWizCalsavoRow. A row of
                ' another type would throw InvalidCastException here, after the delete has already
                ' happened.
                RaiseEvent aaDORDAVIORepWizCalsavoRowDeleted(Me, New aaDORDAVIORepWizCalsavoRowChangeEvent(CType(e.Row,aaDORDAVIORepWizCalsavoRow), e.Action))
            End If
        End Sub
        
        ''' <summary>
        ''' Raises the typed RowDeleting event while the deletion is still in progress, before the
        ''' row reaches the deleted state, so handlers can still read the row's current values.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Protected Overrides Sub OnRowDeleting(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            ' The base notification comes before the typed one, which keeps the same order as
            ' OnRowDeleted above.
            MyBase.OnRowDeleting(e)
            If (Not (Me.aaDORDAVIORepWizCalsavoRowDeletingEvent) Is Nothing) Then
                ' Unlike in OnRowDeleted, a cast failure here surfaces while the deletion is still
                ' under way rather than after it has completed.
                RaiseEvent aaDORDAVIORepWizCalsavoRowDeleting(Me, New aaDORDAVIORepWizCalsavoRowChangeEvent(CType(e.Row,aaDORDAVIORepWizCalsavoRow), e.Action))
            End If
        End Sub
        
        ''' <summary>
        ''' Removes the row from the table's Rows collection outright, instead of only marking it
        ''' Deleted as DataRow.Delete would, so no pending deletion is kept for a later save of
        ''' changes.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub RemoveaaDORDAVIORepWizCalsavoRow(ByVal row As aaDORDAVIORepWizCalsavoRow)
            ' Passing a row that does not belong to this table makes Rows.Remove throw an
            ' ArgumentException.
            Me.Rows.Remove(row)
        End Sub
        
        ''' <summary>
        ''' Builds the XML schema type that describes this table as open content and registers the
        ''' dataset's schema in xs, but only when an identical copy is not already present. The
        ''' returned type is the same whichever branch is taken. The only difference is whether xs
        ''' is modified.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Shared Function GetTypedTableSchema(ByVal xs As Global.System.Xml.Schema.XmlSchemaSet) As Global.System.Xml.Schema.XmlSchemaComplexType
            ' The complex type carries a sequence of two wildcards and two fixed attributes. It
            ' describes no individual columns, because those come from the dataset schema that is
            ' registered below.
            Dim type As Global.System.Xml.Schema.XmlSchemaComplexType = New Global.System.Xml.Schema.XmlSchemaComplexType()
            Dim sequence As Global.System.Xml.Schema.XmlSchemaSequence = New Global.System.Xml.Schema.XmlSchemaSequence()
            ' A fresh dataset instance is created only to read its Namespace and its serializable
            ' schema. No data from it is used.
            Dim ds As dsCALSAVOGeneral = New dsCALSAVOGeneral()
            Dim any1 As Global.System.Xml.Schema.XmlSchemaAny = New Global.System.Xml.Schema.XmlSchemaAny()
            ' The first wildcard accepts zero to unbounded elements from the XML Schema namespace,
            ' which leaves room for an inline schema. Lax processing validates an element only
            ' when a declaration for it can be found.
            any1.Namespace = "http://www.w3.org/2001/XMLSchema"
            any1.MinOccurs = New Decimal(0)
            any1.MaxOccurs = Decimal.MaxValue
            any1.ProcessContents = Global.System.Xml.Schema.XmlSchemaContentProcessing.Lax
            sequence.Items.Add(any1)
            Dim any2 As Global.System.Xml.Schema.XmlSchemaAny = New Global.System.Xml.Schema.XmlSchemaAny()
            any2.Namespace = "urn:schemas-microsoft-com:xml-diffgram-v1"
            ' The second wildcard requires at least one element from the diffgram namespace, and
            ' its MaxOccurs stays at the default of 1.
            any2.MinOccurs = New Decimal(1)
            any2.ProcessContents = Global.System.Xml.Schema.XmlSchemaContentProcessing.Lax
            sequence.Items.Add(any2)
            Dim attribute1 As Global.System.Xml.Schema.XmlSchemaAttribute = New Global.System.Xml.Schema.XmlSchemaAttribute()
            attribute1.Name = "namespace"
            ' Fixed attribute values record the dataset's namespace and the table type name, so
            ' that a consumer of the schema can map it back to this typed table.
            attribute1.FixedValue = ds.Namespace
            type.Attributes.Add(attribute1)
            Dim attribute2 As Global.System.Xml.Schema.XmlSchemaAttribute = New Global.System.Xml.Schema.XmlSchemaAttribute()
            attribute2.Name = "tableTypeName"
            attribute2.FixedValue = "aaDORDAVIORepWizCalsavoDataTable"
            type.Attributes.Add(attribute2)
            type.Particle = sequence
            ' The dataset schema is what gets registered, or matched against, in xs.
            Dim dsSchema As Global.System.Xml.Schema.XmlSchema = ds.GetSchemaSerializable
            ' Comparison happens only when xs already holds schemas for the same target namespace.
            ' If it holds none, control falls straight through to xs.Add.
            If xs.Contains(dsSchema.TargetNamespace) Then
                Dim s1 As Global.System.IO.MemoryStream = New Global.System.IO.MemoryStream()
                Dim s2 As Global.System.IO.MemoryStream = New Global.System.IO.MemoryStream()
                Try 
                    Dim schema As Global.System.Xml.Schema.XmlSchema = Nothing
                    ' The dataset schema is serialized once into s1. Each candidate is then
                    ' written into s2, which is emptied with SetLength(0) before every reuse, so
                    ' no bytes are left over from a previous candidate.
                    dsSchema.Write(s1)
                    Dim schemas As Global.System.Collections.IEnumerator = xs.Schemas(dsSchema.TargetNamespace).GetEnumerator
                    Do While schemas.MoveNext
                        ' Every schema stored under the target namespace is examined in turn until
                        ' one passes the comparison.
                        schema = CType(schemas.Current,Global.System.Xml.Schema.XmlSchema)
                        s2.SetLength(0)
                        schema.Write(s2)
                        ' Lengths are compared first because that check is cheap. The byte-by-byte
                        ' loop runs only on candidates whose serialized size is the same as the
                        ' dataset schema's.
                        If (s1.Length = s2.Length) Then
                            ' Both streams are still positioned at their ends after being written,
                            ' so they are rewound before reading.
                            s1.Position = 0
                            s2.Position = 0
                            
                            ' Reads one byte from each stream per pass and stops when s1 is
                            ' exhausted or a pair differs. For example, with 4-byte streams that
                            ' differ at the second byte, both streams stop at position 2, which is
                            ' not equal to 4, so the next candidate is tried.
                            Do While ((s1.Position <> s1.Length)  _
                                        AndAlso (s1.ReadByte = s2.ReadByte))
                                
                                
                            Loop
                            ' Reaching the end of s1 counts as a match. The existing schema in xs
                            ' is then reused, and the method returns without adding a duplicate.
                            If (s1.Position = s1.Length) Then
                                Return type
                            End If
                        End If
                        
                    Loop
                Finally
                    ' The Finally block closes both memory streams on every exit, including the
                    ' early Return at the match and any exception raised while a schema is being
                    ' written.
                    If (Not (s1) Is Nothing) Then
                        s1.Close
                    End If
                    If (Not (s2) Is Nothing) Then
                        s2.Close
                    End If
                End Try
            End If
            ' Reached when xs has no schema for this namespace or no candidate matched. The
            ' dataset schema is then added alongside any schemas already present.
            xs.Add(dsSchema)
            Return type
        End Function
    End Class
    
    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    Public Class aaDORDAVIOEmailAddCalsavoRow
        Inherits Global.System.Data.DataRow
        
        ''' <summary>
        ''' Holds the owning table, already cast to its typed form, so each property can reach its
        ''' column object without looking anything up by name.
        ''' </summary>
        Private tableaaDORDAVIOEmailAddCalsavo As aaDORDAVIOEmailAddCalsavoDataTable
        
        ''' <summary>
        ''' Friend visibility keeps construction inside the assembly, where rows are created through
        ''' the table's DataRowBuilder with their table already attached.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            ' If the row's table is not an aaDORDAVIOEmailAddCalsavoDataTable, this cast throws,
            ' and the row is never constructed.
            Me.tableaaDORDAVIOEmailAddCalsavo = CType(Me.Table,aaDORDAVIOEmailAddCalsavoDataTable)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property qEmailGrp() As String
            Get
                ' The cell is looked up by its DataColumn object rather than by name, so renaming
                ' the column in the table leaves this lookup intact.
                Return CType(Me(Me.tableaaDORDAVIOEmailAddCalsavo.qEmailGrpColumn),String)
            End Get
            Set
                ' The assignment goes through the column's data type and the table's constraints.
                ' A value that cannot be stored in the column makes the DataRow indexer throw.
                Me(Me.tableaaDORDAVIOEmailAddCalsavo.qEmailGrpColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property EmailAdd() As String
            Get
                Return CType(Me(Me.tableaaDORDAVIOEmailAddCalsavo.EmailAddColumn),String)
            End Get
            Set
                Me(Me.tableaaDORDAVIOEmailAddCalsavo.EmailAddColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property KeyInDate() As Date
            Get
                ' A DBNull or non-date value in this column cannot be converted to Date, so the
                ' getter throws instead of returning a default date.
                Return CType(Me(Me.tableaaDORDAVIOEmailAddCalsavo.KeyInDateColumn),Date)
            End Get
            Set
                Me(Me.tableaaDORDAVIOEmailAddCalsavo.KeyInDateColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property KeyInBy() As String
            Get
                Return CType(Me(Me.tableaaDORDAVIOEmailAddCalsavo.KeyInByColumn),String)
            End Get
            Set
                Me(Me.tableaaDORDAVIOEmailAddCalsavo.KeyInByColumn) = value
            End Set
        End Property
    End Class
    
    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    Public Class aaDORDAVIOGrpValidationCalsavoRow
        Inherits Global.System.Data.DataRow
        
        ''' <summary>
        ''' Typed reference to the owning table, used by every property of this row class to find
        ''' its columns.
        ''' </summary>
        Private tableaaDORDAVIOGrpValidationCalsavo As aaDORDAVIOGrpValidationCalsavoDataTable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            ' The same construction rule applies as for aaDORDAVIOEmailAddCalsavoRow: the row's
            ' table must be the matching typed table, or this cast throws.
            Me.tableaaDORDAVIOGrpValidationCalsavo = CType(Me.Table,aaDORDAVIOGrpValidationCalsavoDataTable)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property qFieldName() As String
            Get
                ' As in aaDORDAVIOEmailAddCalsavoRow, these getters do not handle DBNull. A null cell
                ' raises InvalidCastException.
                Return CType(Me(Me.tableaaDORDAVIOGrpValidationCalsavo.qFieldNameColumn),String)
            End Get
            Set
                Me(Me.tableaaDORDAVIOGrpValidationCalsavo.qFieldNameColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property qValidGroup() As String
            Get
                Return CType(Me(Me.tableaaDORDAVIOGrpValidationCalsavo.qValidGroupColumn),String)
            End Get
            Set
                Me(Me.tableaaDORDAVIOGrpValidationCalsavo.qValidGroupColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property Sequence() As Integer
            Get
                ' The getter converts the stored value to Integer. A value that cannot be
                ' converted, such as DBNull, throws instead of reading as zero.
                Return CType(Me(Me.tableaaDORDAVIOGrpValidationCalsavo.SequenceColumn),Integer)
            End Get
            Set
                Me(Me.tableaaDORDAVIOGrpValidationCalsavo.SequenceColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property Description() As String
            Get
                Return CType(Me(Me.tableaaDORDAVIOGrpValidationCalsavo.DescriptionColumn),String)
            End Get
            Set
                Me(Me.tableaaDORDAVIOGrpValidationCalsavo.DescriptionColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property KeyInDate() As Date
            Get
                ' This getter, like the other Date getters here, has no null check, so an unset
                ' date cell throws when read.
                Return CType(Me(Me.tableaaDORDAVIOGrpValidationCalsavo.KeyInDateColumn),Date)
            End Get
            Set
                Me(Me.tableaaDORDAVIOGrpValidationCalsavo.KeyInDateColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property KeyInBy() As String
            Get
                Return CType(Me(Me.tableaaDORDAVIOGrpValidationCalsavo.KeyInByColumn),String)
            End Get
            Set
                Me(Me.tableaaDORDAVIOGrpValidationCalsavo.KeyInByColumn) = value
            End Set
        End Property
    End Class
    
    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    Public Class aaDORDAVIOSendTrusteeRepCalsavoRow
        Inherits Global.System.Data.DataRow
        
        ''' <summary>
        ''' Typed reference to the owning table, through which each property below finds its
        ''' DataColumn.
        ''' </summary>
        Private tableaaDORDAVIOSendTrusteeRepCalsavo As aaDORDAVIOSendTrusteeRepCalsavoDataTable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            ' The cast ties this row class to aaDORDAVIOSendTrusteeRepCalsavoDataTable. Rows of
            ' any other table cannot be built as this type.
            Me.tableaaDORDAVIOSendTrusteeRepCalsavo = CType(Me.Table,aaDORDAVIOSendTrusteeRepCalsavoDataTable)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property qRepID() As String
            Get
                Return CType(Me(Me.tableaaDORDAVIOSendTrusteeRepCalsavo.qRepIDColumn),String)
            End Get
            Set
                Me(Me.tableaaDORDAVIOSendTrusteeRepCalsavo.qRepIDColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property qTrusteeCode() As String
            Get
                Return CType(Me(Me.tableaaDORDAVIOSendTrusteeRepCalsavo.qTrusteeCodeColumn),String)
            End Get
            Set
                Me(Me.tableaaDORDAVIOSendTrusteeRepCalsavo.qTrusteeCodeColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property RepParaneter() As String
            Get
                ' RepParaneter is read and written through RepParaneterColumn, so the property and
                ' column names must stay paired if either one is renamed.
                Return CType(Me(Me.tableaaDORDAVIOSendTrusteeRepCalsavo.RepParaneterColumn),String)
            End Get
            Set
                Me(Me.tableaaDORDAVIOSendTrusteeRepCalsavo.RepParaneterColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property FileName() As String
            Get
                Return CType(Me(Me.tableaaDORDAVIOSendTrusteeRepCalsavo.FileNameColumn),String)
            End Get
            Set
                Me(Me.tableaaDORDAVIOSendTrusteeRepCalsavo.FileNameColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property KeyInDate() As Date
            Get
                ' A null KeyInDate cell makes this getter throw, because DBNull cannot be
                ' converted to Date.
                Return CType(Me(Me.tableaaDORDAVIOSendTrusteeRepCalsavo.KeyInDateColumn),Date)
            End Get
            Set
                Me(Me.tableaaDORDAVIOSendTrusteeRepCalsavo.KeyInDateColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property KeyInBy() As String
            Get
                Return CType(Me(Me.tableaaDORDAVIOSendTrusteeRepCalsavo.KeyInByColumn),String)
            End Get
            Set
                Me(Me.tableaaDORDAVIOSendTrusteeRepCalsavo.KeyInByColumn) = value
            End Set
        End Property
    End Class
    
    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    Public Class aaDORDAVIOTrusteeEmailCalsavoRow
        Inherits Global.System.Data.DataRow
        
        ''' <summary>
        ''' Typed reference to the owning table, used by every accessor of this row class.
        ''' </summary>
        Private tableaaDORDAVIOTrusteeEmailCalsavo As aaDORDAVIOTrusteeEmailCalsavoDataTable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            ' The row's table must be an aaDORDAVIOTrusteeEmailCalsavoDataTable for this cast to
            ' succeed.
            Me.tableaaDORDAVIOTrusteeEmailCalsavo = CType(Me.Table,aaDORDAVIOTrusteeEmailCalsavoDataTable)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property qTrusteeCode() As String
            Get
                Return CType(Me(Me.tableaaDORDAVIOTrusteeEmailCalsavo.qTrusteeCodeColumn),String)
            End Get
            Set
                Me(Me.tableaaDORDAVIOTrusteeEmailCalsavo.qTrusteeCodeColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property TrusteeName() As String
            Get
                Return CType(Me(Me.tableaaDORDAVIOTrusteeEmailCalsavo.TrusteeNameColumn),String)
            End Get
            Set
                Me(Me.tableaaDORDAVIOTrusteeEmailCalsavo.TrusteeNameColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property TrusteeDesc() As String
            Get
                Return CType(Me(Me.tableaaDORDAVIOTrusteeEmailCalsavo.TrusteeDescColumn),String)
            End Get
            Set
                Me(Me.tableaaDORDAVIOTrusteeEmailCalsavo.TrusteeDescColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property TrusteeEmail() As String
            Get
                Return CType(Me(Me.tableaaDORDAVIOTrusteeEmailCalsavo.TrusteeEmailColumn),String)
            End Get
            Set
                Me(Me.tableaaDORDAVIOTrusteeEmailCalsavo.TrusteeEmailColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property Recipients() As String
            Get
                ' Recipients is returned exactly as stored, as a single string, with no splitting
                ' or checking done in this class.
                Return CType(Me(Me.tableaaDORDAVIOTrusteeEmailCalsavo.RecipientsColumn),String)
            End Get
            Set
                Me(Me.tableaaDORDAVIOTrusteeEmailCalsavo.RecipientsColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property KeyInDate() As Date
            Get
                ' The same DBNull rule applies here: an unset date throws rather than returning a
                ' default value.
                Return CType(Me(Me.tableaaDORDAVIOTrusteeEmailCalsavo.KeyInDateColumn),Date)
            End Get
            Set
                Me(Me.tableaaDORDAVIOTrusteeEmailCalsavo.KeyInDateColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property KeyInBy() As String
            Get
                Return CType(Me(Me.tableaaDORDAVIOTrusteeEmailCalsavo.KeyInByColumn),String)
            End Get
            Set
                Me(Me.tableaaDORDAVIOTrusteeEmailCalsavo.KeyInByColumn) = value
            End Set
        End Property
    End Class
    
    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    Public Class GeneralLookUpRow
        Inherits Global.System.Data.DataRow
        
        ''' <summary>
        ''' GeneralLookUpRow adds no typed accessors, so its cells can be reached only through the
        ''' inherited DataRow indexer.
        ''' </summary>
        Private tableGeneralLookUp As GeneralLookUpDataTable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            ' The cast still checks that the row was built by a GeneralLookUpDataTable, even
            ' though no property of this class reads the cached field.
            Me.tableGeneralLookUp = CType(Me.Table,GeneralLookUpDataTable)
        End Sub
        
    End Class
    
    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    Public Class paaDORDAVIORepWizLookUpRow
        Inherits Global.System.Data.DataRow
        
        ''' <summary>
        ''' Like GeneralLookUpRow, this row class has no typed properties, and this field is only
        ''' assigned.
        ''' </summary>
        Private tablepaaDORDAVIORepWizLookUp As paaDORDAVIORepWizLookUpDataTable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            ' The cast fails for rows whose table is not a paaDORDAVIORepWizLookUpDataTable.
            Me.tablepaaDORDAVIORepWizLookUp = CType(Me.Table,paaDORDAVIORepWizLookUpDataTable)
        End Sub
        
    End Class
    
    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    Public Class paaDORDAVIORepWizCALSAVOSelectUngroupReportIDRow
        Inherits Global.System.Data.DataRow
        
        ''' <summary>
        ''' Typed reference to the owning table, used by the qRepID and RepDesc accessors.
        ''' </summary>
        Private tablepaaDORDAVIORepWizCALSAVOSelectUngroupReportID As paaDORDAVIORepWizCALSAVOSelectUngroupReportIDDataTable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            ' The cast ties this row class to
            ' paaDORDAVIORepWizCALSAVOSelectUngroupReportIDDataTable.
            Me.tablepaaDORDAVIORepWizCALSAVOSelectUngroupReportID = CType(Me.Table,paaDORDAVIORepWizCALSAVOSelectUngroupReportIDDataTable)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property qRepID() As String
            Get
                Return CType(Me(Me.tablepaaDORDAVIORepWizCALSAVOSelectUngroupReportID.qRepIDColumn),String)
            End Get
            Set
                Me(Me.tablepaaDORDAVIORepWizCALSAVOSelectUngroupReportID.qRepIDColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property RepDesc() As String
            Get
                Return CType(Me(Me.tablepaaDORDAVIORepWizCALSAVOSelectUngroupReportID.RepDescColumn),String)
            End Get
            Set
                Me(Me.tablepaaDORDAVIORepWizCALSAVOSelectUngroupReportID.RepDescColumn) = value
            End Set
        End Property
    End Class
    
    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    Public Class _ReportWizardTreeRow
        Inherits Global.System.Data.DataRow
        
        ''' <summary>
        ''' Unlike the row classes above, this row wraps null-cast failures in most getters and
        ''' provides null-test and null-set methods for its optional columns.
        ''' </summary>
        Private table_ReportWizardTree As _ReportWizardTreeDataTable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            ' The row's table must be a _ReportWizardTreeDataTable for construction to succeed.
            Me.table_ReportWizardTree = CType(Me.Table,_ReportWizardTreeDataTable)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property AWT_ID() As Integer
            Get
                ' AWT_ID has no Try block and no IsAWT_IDNull method, so a DBNull value here
                ' surfaces as a plain InvalidCastException instead of a StrongTypingException.
                Return CType(Me(Me.table_ReportWizardTree.AWT_IDColumn),Integer)
            End Get
            Set
                Me(Me.table_ReportWizardTree.AWT_IDColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property AWT_Title() As String
            Get
                ' A failed cast is caught and rethrown as a StrongTypingException that names the
                ' column and table. The original exception is kept as its inner exception.
                Try 
                    Return CType(Me(Me.table_ReportWizardTree.AWT_TitleColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'AWT_Title' in table '_ReportWizardTree' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.table_ReportWizardTree.AWT_TitleColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property AWT_Icon() As Integer
            Get
                Try 
                    ' Integer cannot hold a null, so callers need to test IsAWT_IconNull before
                    ' reading this property to avoid the exception.
                    Return CType(Me(Me.table_ReportWizardTree.AWT_IconColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'AWT_Icon' in table '_ReportWizardTree' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.table_ReportWizardTree.AWT_IconColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property AWT_ToolTip() As String
            Get
                Try 
                    Return CType(Me(Me.table_ReportWizardTree.AWT_ToolTipColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'AWT_ToolTip' in table '_ReportWizardTree' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.table_ReportWizardTree.AWT_ToolTipColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property AWT_AWT_ID() As Integer
            Get
                Try 
                    ' Read the same way as AWT_Icon. A null value throws, so it must be checked
                    ' first with IsAWT_AWT_IDNull.
                    Return CType(Me(Me.table_ReportWizardTree.AWT_AWT_IDColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'AWT_AWT_ID' in table '_ReportWizardTree' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.table_ReportWizardTree.AWT_AWT_IDColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property AWT_AW_ID() As String
            Get
                Try 
                    ' AWT_AW_ID is a string column, unlike the integer AWT_ID and AWT_AWT_ID, so
                    ' values in the two kinds of column cannot be compared directly.
                    Return CType(Me(Me.table_ReportWizardTree.AWT_AW_IDColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'AWT_AW_ID' in table '_ReportWizardTree' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.table_ReportWizardTree.AWT_AW_IDColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function IsAWT_TitleNull() As Boolean
            ' Tests the cell by its column object. This is the safe check to make before reading
            ' AWT_Title, whose getter throws on DBNull.
            Return Me.IsNull(Me.table_ReportWizardTree.AWT_TitleColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub SetAWT_TitleNull()
            ' Writes Convert.DBNull directly to the cell. If the column does not allow nulls, the
            ' assignment throws.
            Me(Me.table_ReportWizardTree.AWT_TitleColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function IsAWT_IconNull() As Boolean
            ' Returns True when the AWT_Icon cell holds DBNull, which is the case in which the
            ' AWT_Icon getter would throw.
            Return Me.IsNull(Me.table_ReportWizardTree.AWT_IconColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub SetAWT_IconNull()
            ' Because the AWT_Icon setter takes an Integer, this method is the only typed way to
            ' clear the cell back to null.
            Me(Me.table_ReportWizardTree.AWT_IconColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function IsAWT_ToolTipNull() As Boolean
            ' Null test for AWT_ToolTip, to be called before reading the property.
            Return Me.IsNull(Me.table_ReportWizardTree.AWT_ToolTipColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub SetAWT_ToolTipNull()
            ' Clears AWT_ToolTip to DBNull, which is different from assigning an empty string
            ' through the property setter.
            Me(Me.table_ReportWizardTree.AWT_ToolTipColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function IsAWT_AWT_IDNull() As Boolean
            ' Returns True when AWT_AWT_ID holds no value. In that case the AWT_AWT_ID getter
            ' throws instead of returning zero.
            Return Me.IsNull(Me.table_ReportWizardTree.AWT_AWT_IDColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub SetAWT_AWT_IDNull()
            ' Like SetAWT_IconNull, this is the only way to null an Integer column through the
            ' typed API.
            Me(Me.table_ReportWizardTree.AWT_AWT_IDColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function IsAWT_AW_IDNull() As Boolean
            ' Null test for the string column AWT_AW_ID.
            Return Me.IsNull(Me.table_ReportWizardTree.AWT_AW_IDColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub SetAWT_AW_IDNull()
            ' Resets AWT_AW_ID to DBNull. After this call, reading AWT_AW_ID raises a
            ' StrongTypingException.
            Me(Me.table_ReportWizardTree.AWT_AW_IDColumn) = Global.System.Convert.DBNull
        End Sub
    End Class
    
End Class
End Namespace
