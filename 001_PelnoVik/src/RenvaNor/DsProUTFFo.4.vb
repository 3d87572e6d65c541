' Defines typed DataTable classes nested inside the DsProUTFFo DataSet. The first table has seven
' columns: a transaction ID key, an upload ID, message and error text, an integer pass flag, and
' master and event IDs. The second table exposes script, description, root script, sequence and
' key-in columns. Each table creates its columns in a fixed order once at construction, caches
' them in fields, and rebinds those fields by column name after deserialization or cloning, so the
' typed properties and the positional ItemArray stay in step. Row changes go through the DataTable
' overrides, which raise typed events carrying the cast row, and GetTypedTableSchema supplies the
' XML schema used for serialization.
Option Strict Off
Option Explicit On

Imports System
Imports System.ComponentModel
Imports System.Data
Imports System.Diagnostics
Imports System.IO
Imports System.Runtime.Serialization
Imports System.Xml
Imports System.Xml.Schema

Namespace RenvaNor
Partial Public Class DsProUTFFo
    Inherits DataSet
    
    ''' <summary>
    ''' XmlSchemaProviderAttribute makes XML serialization call the shared GetTypedTableSchema
    ''' method for this type's schema instead of reflecting over the class.
    ''' </summary>
    <System.Serializable(),  _
     System.Xml.Serialization.XmlSchemaProviderAttribute("GetTypedTableSchema")>  _
    Public Class spUTFTrnProcessDataTable
        Inherits TypedTableBase(Of spUTFTrnProcessRow)
        
        ''' <summary>
        ''' Set by InitClass when the table is built and rebound by InitVars after deserialization
        ''' or cloning; every column property below returns one of these fields.
        ''' </summary>
        Private columnqUTFTrnID As DataColumn
        
        Private columnqUploadID As DataColumn
        
        Private columnMsg As DataColumn
        
        Private columnErrMsg As DataColumn
        
        Private columnPassFlag As DataColumn
        
        Private columnqMasterID As DataColumn
        
        Private columnqEventID As DataColumn
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub New()
            ' Base constructor first, then the name, so the table is named before any columns or
            ' constraints are attached.
            MyBase.New
            Me.TableName = "spUTFTrnProcess"
            ' BeginInit and EndInit defer constraint and column initialization checks until
            ' InitClass has defined the whole schema, including the primary-key constraint added
            ' at its end.
            Me.BeginInit
            Me.InitClass
            Me.EndInit
        End Sub
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Friend Sub New(ByVal table As DataTable)
            ' This constructor creates no columns; it only copies table-level settings from an
            ' existing untyped table.
            MyBase.New
            Me.TableName = table.TableName
            ' Reads table.DataSet, so the source table must belong to a DataSet or this line
            ' throws a NullReferenceException.
            If (table.CaseSensitive <> table.DataSet.CaseSensitive) Then
                ' Each setting is copied only where it differs from the DataSet's, so matching
                ' settings keep following the DataSet instead of being pinned on this table.
                Me.CaseSensitive = table.CaseSensitive
            End If
            If (table.Locale.ToString <> table.DataSet.Locale.ToString) Then
                Me.Locale = table.Locale
            End If
            If (table.Namespace <> table.DataSet.Namespace) Then
                Me.Namespace = table.Namespace
            End If
            Me.Prefix = table.Prefix
            Me.MinimumCapacity = table.MinimumCapacity
        End Sub
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Protected Sub New(ByVal info As SerializationInfo, ByVal context As StreamingContext)
            ' The base constructor restores the columns from the serialized data, so InitVars only
            ' has to look them up again by name rather than create them.
            MyBase.New(info, context)
            Me.InitVars
        End Sub
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property qUTFTrnIDColumn() As DataColumn
            Get
                Return Me.columnqUTFTrnID
            End Get
        End Property
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property qUploadIDColumn() As DataColumn
            Get
                Return Me.columnqUploadID
            End Get
        End Property
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property MsgColumn() As DataColumn
            Get
                Return Me.columnMsg
            End Get
        End Property
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property ErrMsgColumn() As DataColumn
            Get
                Return Me.columnErrMsg
            End Get
        End Property
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property PassFlagColumn() As DataColumn
            Get
                Return Me.columnPassFlag
            End Get
        End Property
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property qMasterIDColumn() As DataColumn
            Get
                Return Me.columnqMasterID
            End Get
        End Property
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property qEventIDColumn() As DataColumn
            Get
                Return Me.columnqEventID
            End Get
        End Property
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0"),  _
         System.ComponentModel.Browsable(false)>  _
        Public ReadOnly Property Count() As Integer
            Get
                Return Me.Rows.Count
            End Get
        End Property
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Default ReadOnly Property Item(ByVal index As Integer) As spUTFTrnProcessRow
            Get
                ' The index goes straight to the Rows collection, so an index outside 0 to Count
                ' minus one throws ArgumentOutOfRangeException; the cast succeeds because
                ' NewRowFromBuilder makes every row a spUTFTrnProcessRow.
                Return CType(Me.Rows(index),spUTFTrnProcessRow)
            End Get
        End Property
        
        ''' <summary>
        ''' These four events are raised only from the OnRow overrides below, after the base
        ''' DataTable events.
        ''' </summary>
        <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Event spUTFTrnProcessRowChanging As spUTFTrnProcessRowChangeEventHandler
        
        <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Event spUTFTrnProcessRowChanged As spUTFTrnProcessRowChangeEventHandler
        
        <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Event spUTFTrnProcessRowDeleting As spUTFTrnProcessRowChangeEventHandler
        
        <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Event spUTFTrnProcessRowDeleted As spUTFTrnProcessRowChangeEventHandler
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Overloads Sub AddspUTFTrnProcessRow(ByVal row As spUTFTrnProcessRow)
            ' The row must be detached and created by this table's NewRow; a row already belonging
            ' to a table makes Rows.Add throw.
            Me.Rows.Add(row)
        End Sub
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Overloads Function AddspUTFTrnProcessRow(ByVal qUTFTrnID As String, ByVal qUploadID As String, ByVal Msg As String, ByVal ErrMsg As String, ByVal PassFlag As Integer, ByVal qMasterID As String, ByVal qEventID As String) As spUTFTrnProcessRow
            ' NewRow goes through NewRowFromBuilder, so the cast to the typed row cannot fail.
            Dim rowspUTFTrnProcessRow As spUTFTrnProcessRow = CType(Me.NewRow,spUTFTrnProcessRow)
            ' Positions must match the column order created in InitClass: ID, upload, Msg, ErrMsg,
            ' PassFlag, master, event. Swapping two string arguments would store the values
            ' silently in the wrong columns.
            Dim columnValuesArray() As Object = New Object() {qUTFTrnID, qUploadID, Msg, ErrMsg, PassFlag, qMasterID, qEventID}
            rowspUTFTrnProcessRow.ItemArray = columnValuesArray
            ' Adding enforces the unique key: adding "T1" twice raises a ConstraintException on
            ' the second call, and a Nothing ID raises NoNullAllowedException because the column
            ' disallows nulls.
            Me.Rows.Add(rowspUTFTrnProcessRow)
            Return rowspUTFTrnProcessRow
        End Function
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function FindByqUTFTrnID(ByVal qUTFTrnID As String) As spUTFTrnProcessRow
            ' Rows.Find works because InitClass marks qUTFTrnID as the primary key; it returns
            ' Nothing when no row has that ID, so callers must check before using the result.
            Return CType(Me.Rows.Find(New Object() {qUTFTrnID}),spUTFTrnProcessRow)
        End Function
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Overrides Function Clone() As DataTable
            ' The base Clone creates the copy through CreateInstance and copies the schema, but
            ' the column fields of the new object are not bound to the copied columns.
            Dim cln As spUTFTrnProcessDataTable = CType(MyBase.Clone,spUTFTrnProcessDataTable)
            ' Rebinding here points the clone's column properties at its own columns rather than
            ' at columns it no longer holds.
            cln.InitVars
            Return cln
        End Function
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Protected Overrides Function CreateInstance() As DataTable
            ' Returning the typed class lets Clone and Copy on the base DataTable produce
            ' spUTFTrnProcessDataTable instances, so the cast in Clone holds.
            Return New spUTFTrnProcessDataTable()
        End Function
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Friend Sub InitVars()
            ' Lookup is by exact column name; if a name is missing, the indexer returns Nothing
            ' and the matching property returns Nothing instead of throwing here.
            Me.columnqUTFTrnID = MyBase.Columns("qUTFTrnID")
            Me.columnqUploadID = MyBase.Columns("qUploadID")
            Me.columnMsg = MyBase.Columns("Msg")
            Me.columnErrMsg = MyBase.Columns("ErrMsg")
            Me.columnPassFlag = MyBase.Columns("PassFlag")
            Me.columnqMasterID = MyBase.Columns("qMasterID")
            Me.columnqEventID = MyBase.Columns("qEventID")
        End Sub
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Private Sub InitClass()
            ' The order of these Add calls fixes each column's ordinal, which the ItemArray in
            ' AddspUTFTrnProcessRow depends on.
            Me.columnqUTFTrnID = New DataColumn("qUTFTrnID", GetType(String), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnqUTFTrnID)
            Me.columnqUploadID = New DataColumn("qUploadID", GetType(String), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnqUploadID)
            Me.columnMsg = New DataColumn("Msg", GetType(String), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnMsg)
            Me.columnErrMsg = New DataColumn("ErrMsg", GetType(String), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnErrMsg)
            ' PassFlag is the only non-string column; with Option Strict Off, a string passed for
            ' it is converted when assigned and throws if it is not numeric.
            Me.columnPassFlag = New DataColumn("PassFlag", GetType(Integer), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnPassFlag)
            Me.columnqMasterID = New DataColumn("qMasterID", GetType(String), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnqMasterID)
            Me.columnqEventID = New DataColumn("qEventID", GetType(String), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnqEventID)
            ' The final argument True makes this constraint the table's primary key, which is what
            ' enables Rows.Find and FindByqUTFTrnID.
            Me.Constraints.Add(New UniqueConstraint("Constraint1", New DataColumn() {Me.columnqUTFTrnID}, true))
            Me.columnqUTFTrnID.AllowDBNull = false
            Me.columnqUTFTrnID.Unique = true
            ' String values longer than MaxLength are rejected when set: a 20-character ID here,
            ' or a 51-character upload ID below, raises an ArgumentException.
            Me.columnqUTFTrnID.MaxLength = 19
            Me.columnqUploadID.MaxLength = 50
            ' Integer.MaxValue leaves the two message columns effectively unbounded in length.
            Me.columnMsg.MaxLength = 2147483647
            Me.columnErrMsg.MaxLength = 2147483647
            Me.columnqMasterID.MaxLength = 1000
            Me.columnqEventID.MaxLength = 1000
        End Sub
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function NewspUTFTrnProcessRow() As spUTFTrnProcessRow
            ' The returned row is detached; it does not count in Count or appear in Find until it
            ' is passed to AddspUTFTrnProcessRow.
            Return CType(Me.NewRow,spUTFTrnProcessRow)
        End Function
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Protected Overrides Function NewRowFromBuilder(ByVal builder As DataRowBuilder) As DataRow
            ' Every row the base class creates passes through here, which is why all the casts to
            ' spUTFTrnProcessRow in this class succeed.
            Return New spUTFTrnProcessRow(builder)
        End Function
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Protected Overrides Function GetRowType() As System.Type
            ' The base class uses this type when it allocates arrays of rows, for example in
            ' Select results.
            Return GetType(spUTFTrnProcessRow)
        End Function
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Protected Overrides Sub OnRowChanged(ByVal e As DataRowChangeEventArgs)
            ' The base handler runs first, so plain RowChanged subscribers see the change before
            ' typed subscribers do.
            MyBase.OnRowChanged(e)
            ' The typed event is raised only when a handler is attached, which avoids allocating
            ' the event-args object when no one listens.
            If (Not (Me.spUTFTrnProcessRowChangedEvent) Is Nothing) Then
                RaiseEvent spUTFTrnProcessRowChanged(Me, New spUTFTrnProcessRowChangeEvent(CType(e.Row,spUTFTrnProcessRow), e.Action))
            End If
        End Sub
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Protected Overrides Sub OnRowChanging(ByVal e As DataRowChangeEventArgs)
            ' Raised before the change is committed, so an exception thrown by a handler here
            ' cancels the change.
            MyBase.OnRowChanging(e)
            If (Not (Me.spUTFTrnProcessRowChangingEvent) Is Nothing) Then
                RaiseEvent spUTFTrnProcessRowChanging(Me, New spUTFTrnProcessRowChangeEvent(CType(e.Row,spUTFTrnProcessRow), e.Action))
            End If
        End Sub
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Protected Overrides Sub OnRowDeleted(ByVal e As DataRowChangeEventArgs)
            ' The deleted and deleting overrides follow the same order, with the base first and
            ' the typed event only when subscribed.
            MyBase.OnRowDeleted(e)
            If (Not (Me.spUTFTrnProcessRowDeletedEvent) Is Nothing) Then
                RaiseEvent spUTFTrnProcessRowDeleted(Me, New spUTFTrnProcessRowChangeEvent(CType(e.Row,spUTFTrnProcessRow), e.Action))
            End If
        End Sub
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Protected Overrides Sub OnRowDeleting(ByVal e As DataRowChangeEventArgs)
            MyBase.OnRowDeleting(e)
            If (Not (Me.spUTFTrnProcessRowDeletingEvent) Is Nothing) Then
                RaiseEvent spUTFTrnProcessRowDeleting(Me, New spUTFTrnProcessRowChangeEvent(CType(e.Row,spUTFTrnProcessRow), e.Action))
            End If
        End Sub
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub RemovespUTFTrnProcessRow(ByVal row As spUTFTrnProcessRow)
            ' Rows.Remove deletes the row and accepts that change at once, so no Deleted row is
            ' left behind for a later save to act on.
            Me.Rows.Remove(row)
        End Sub
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Shared Function GetTypedTableSchema(ByVal xs As System.Xml.Schema.XmlSchemaSet) As XmlSchemaComplexType
            ' Builds the complex type that XML serialization uses for this table and, as a side
            ' effect, makes sure the DataSet's schema is in the caller's schema set.
            Dim type As XmlSchemaComplexType = New XmlSchemaComplexType()
            Dim sequence As XmlSchemaSequence = New XmlSchemaSequence()
            ' A throwaway DataSet instance provides the namespace and the full schema that are
            ' emitted below.
            Dim ds As DsProUTFFo = New DsProUTFFo()
            ' The first wildcard allows zero to unbounded elements from the XML Schema namespace,
            ' which is how an inline schema may precede the data.
            Dim any1 As XmlSchemaAny = New XmlSchemaAny()
            any1.Namespace = "http://www.w3.org/2001/XMLSchema"
            any1.MinOccurs = New Decimal(0)
            any1.MaxOccurs = Decimal.MaxValue
            any1.ProcessContents = XmlSchemaContentProcessing.Lax
            sequence.Items.Add(any1)
            ' The second wildcard requires exactly one element in the diffgram namespace, which
            ' carries the row data and change state.
            Dim any2 As XmlSchemaAny = New XmlSchemaAny()
            any2.Namespace = "urn:schemas-microsoft-com:xml-diffgram-v1"
            any2.MinOccurs = New Decimal(1)
            any2.ProcessContents = XmlSchemaContentProcessing.Lax
            sequence.Items.Add(any2)
            ' The fixed namespace and tableTypeName attributes tie the serialized element to this
            ' DataSet's namespace and to this table class.
            Dim attribute1 As XmlSchemaAttribute = New XmlSchemaAttribute()
            attribute1.Name = "namespace"
            attribute1.FixedValue = ds.Namespace
            type.Attributes.Add(attribute1)
            Dim attribute2 As XmlSchemaAttribute = New XmlSchemaAttribute()
            attribute2.Name = "tableTypeName"
            attribute2.FixedValue = "spUTFTrnProcessDataTable"
            type.Attributes.Add(attribute2)
            type.Particle = sequence
            Dim dsSchema As XmlSchema = ds.GetSchemaSerializable
            ' A schema for the same target namespace may already be registered; if an identical
            ' one is found, the method returns without adding a duplicate.
            If xs.Contains(dsSchema.TargetNamespace) Then
                Dim s1 As MemoryStream = New MemoryStream()
                Dim s2 As MemoryStream = New MemoryStream()
                Try 
                    Dim schema As XmlSchema = Nothing
                    ' s1 holds this DataSet's schema serialized once; each candidate is serialized
                    ' into s2 for a byte comparison.
                    dsSchema.Write(s1)
                    Dim schemas As System.Collections.IEnumerator = xs.Schemas(dsSchema.TargetNamespace).GetEnumerator
                    Do While schemas.MoveNext
                        schema = CType(schemas.Current,XmlSchema)
                        ' SetLength(0) empties s2 before each candidate so bytes from an earlier,
                        ' longer schema do not remain in the buffer.
                        s2.SetLength(0)
                        schema.Write(s2)
                        ' Equal length is checked first because schemas of different sizes cannot
                        ' match, which skips the byte-by-byte loop.
                        If (s1.Length = s2.Length) Then
                            s1.Position = 0
                            s2.Position = 0
                            
                            ' Advances both streams while the bytes agree; with 500-byte streams
                            ' that differ at byte 10, reading stops with s1.Position at 11, not
                            ' 500.
                            Do While ((s1.Position <> s1.Length)  _
                                        AndAlso (s1.ReadByte = s2.ReadByte))
                                
                                
                            Loop
                            ' Reaching the end of s1 means every byte matched, so the existing
                            ' schema is reused and nothing is added.
                            If (s1.Position = s1.Length) Then
                                Return type
                            End If
                        End If
                        
                    Loop
                Finally
                    ' The Finally block closes both streams on every exit path, including the
                    ' early Return inside the loop.
                    If (Not (s1) Is Nothing) Then
                        s1.Close
                    End If
                    If (Not (s2) Is Nothing) Then
                        s2.Close
                    End If
                End Try
            End If
            ' Reached when the namespace is not present yet or no candidate matched byte for byte.
            xs.Add(dsSchema)
            Return type
        End Function
    End Class
    
    '''<summary>
    '''Represents the strongly named DataTable class.
    '''</summary>
    <System.Serializable(),  _
     System.Xml.Serialization.XmlSchemaProviderAttribute("GetTypedTableSchema")>  _
    Partial Public Class BoUTFProcessSequenceCalsavoDataTable
        Inherits TypedTableBase(Of BoUTFProcessSequenceCalsavoRow)
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub New()
            ' Same construction sequence as the first table: base, then name, then the schema
            ' inside a BeginInit and EndInit pair.
            MyBase.New
            Me.TableName = "BoUTFProcessSequenceCalsavo"
            Me.BeginInit
            Me.InitClass
            Me.EndInit
        End Sub
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Friend Sub New(ByVal table As DataTable)
            ' As in the first table, this copies only table-level settings and creates no columns.
            MyBase.New
            Me.TableName = table.TableName
            ' This line also needs table.DataSet to be non-null, and settings are copied only
            ' where they differ from the DataSet's.
            If (table.CaseSensitive <> table.DataSet.CaseSensitive) Then
                Me.CaseSensitive = table.CaseSensitive
            End If
            If (table.Locale.ToString <> table.DataSet.Locale.ToString) Then
                Me.Locale = table.Locale
            End If
            If (table.Namespace <> table.DataSet.Namespace) Then
                Me.Namespace = table.Namespace
            End If
            Me.Prefix = table.Prefix
            Me.MinimumCapacity = table.MinimumCapacity
        End Sub
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Protected Sub New(ByVal info As SerializationInfo, ByVal context As StreamingContext)
            ' Columns come back from the serialized data; InitVars rebinds the column fields so
            ' the properties below return them.
            MyBase.New(info, context)
            Me.InitVars
        End Sub
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property qScriptIDColumn() As DataColumn
            Get
                ' Each column property returns a field set by InitClass or InitVars, so it returns
                ' Nothing if that column was not found by name.
                Return Me.columnqScriptID
            End Get
        End Property
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property DescriptionColumn() As DataColumn
            Get
                Return Me.columnDescription
            End Get
        End Property
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property RootScriptColumn() As DataColumn
            Get
                Return Me.columnRootScript
            End Get
        End Property
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property SequenceColumn() As DataColumn
            Get
                Return Me.columnSequence
            End Get
        End Property
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property KeyInByColumn() As DataColumn
            Get
                Return Me.columnKeyInBy
            End Get
        End Property
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property KeyInDateColumn() As DataColumn
            Get
                Return Me.columnKeyInDate
            End Get
        End Property
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0"),  _
         System.ComponentModel.Browsable(false)>  _
        Public ReadOnly Property Count() As Integer
            Get
                ' Counts every row in Rows, including rows marked Deleted but not yet accepted.
                Return Me.Rows.Count
            End Get
        End Property
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Default ReadOnly Property Item(ByVal index As Integer) As BoUTFProcessSequenceCalsavoRow
            Get
                ' An index outside the Rows range throws, and the cast assumes rows are created as
                ' BoUTFProcessSequenceCalsavoRow.
                Return CType(Me.Rows(index),BoUTFProcessSequenceCalsavoRow)
            End Get
        End Property
        
    End Class
    
End Class
End Namespace
