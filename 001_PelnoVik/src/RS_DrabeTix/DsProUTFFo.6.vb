' Defines two typed in-memory tables nested in the DsProUTFFo data set: one keyed by a
' process-group id, holding a description, sequence, cycle, process dates, a flag and who keyed
' the row in when; the other holding a type, a field name and value, a currency and minimum and
' maximum amounts. InitClass builds a table's columns and constraints, while InitVars only binds
' the column fields to columns that already exist, which is what a clone or a deserialized table
' needs. NewRow goes through NewRowFromBuilder, so every row the table creates can be cast to its
' typed row class. The untyped row change and delete notifications are re-raised as typed events.
' GetTypedTableSchema describes the table for XML serialization and adds the data set's schema to
' the schema set it is given.
Option Strict Off
Option Explicit On

Imports System
Imports System.Data
Imports System.Runtime.Serialization

Namespace RS_DrabeTix
Partial Public Class DsProUTFFo
    Inherits Global.System.Data.DataSet
    
    Partial Public Class BoUTFProcessGrpCalsavoDataTable
        Inherits Global.System.Data.TypedTableBase(Of BoUTFProcessGrpCalsavoRow)
        
        ''' <summary>
        ''' Raised by OnRowChanged after the base DataTable has handled the change, and only when at
        ''' least one handler is attached.
        ''' </summary>
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Event BoUTFProcessGrpCalsavoRowChanged As BoUTFProcessGrpCalsavoRowChangeEventHandler
        
        ''' <summary>
        ''' Raised by OnRowDeleting before the row is marked deleted, so handlers still see its
        ''' current values.
        ''' </summary>
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Event BoUTFProcessGrpCalsavoRowDeleting As BoUTFProcessGrpCalsavoRowChangeEventHandler
        
        ''' <summary>
        ''' Raised by OnRowDeleted once the row is marked deleted; reading its current values at
        ''' that point throws, so handlers should only note the action.
        ''' </summary>
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Event BoUTFProcessGrpCalsavoRowDeleted As BoUTFProcessGrpCalsavoRowChangeEventHandler
        
        ''' <summary>
        ''' The row must have been made by this table's NewRow or NewBoUTFProcessGrpCalsavoRow and
        ''' still be detached; a row owned by another table, or one whose id is already present,
        ''' makes Rows.Add throw.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Overloads Sub AddBoUTFProcessGrpCalsavoRow(ByVal row As BoUTFProcessGrpCalsavoRow)
            Me.Rows.Add(row)
        End Sub
        
        ''' <summary>
        ''' Creates, fills and attaches a row in one call; the arguments are positional and must
        ''' follow the column order set up in InitClass.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Overloads Function AddBoUTFProcessGrpCalsavoRow(ByVal qUTFProcessGrpID As String, ByVal Description As String, ByVal CurSeq As Integer, ByVal qCycle As Short, ByVal ProcessDate As Date, ByVal LstProcessDate As Date, ByVal ProcessFlag As Boolean, ByVal KeyInDate As Date, ByVal KeyInBy As String) As BoUTFProcessGrpCalsavoRow
            Dim rowBoUTFProcessGrpCalsavoRow As BoUTFProcessGrpCalsavoRow = CType(Me.NewRow,BoUTFProcessGrpCalsavoRow)
            ' ItemArray assigns by position, so the fifth value lands in ProcessDate and the ninth
            ' in KeyInBy; reordering the Columns.Add calls in InitClass would shift every value
            ' without a compile error.
            Dim columnValuesArray() As Object = New Object() {qUTFProcessGrpID, Description, CurSeq, qCycle, ProcessDate, LstProcessDate, ProcessFlag, KeyInDate, KeyInBy}
            rowBoUTFProcessGrpCalsavoRow.ItemArray = columnValuesArray
            ' Constraint checks happen here: a duplicate qUTFProcessGrpID breaks Constraint1 and
            ' Rows.Add throws, and the row stays detached.
            Me.Rows.Add(rowBoUTFProcessGrpCalsavoRow)
            Return rowBoUTFProcessGrpCalsavoRow
        End Function
        
        ''' <summary>
        ''' Works because Constraint1 makes qUTFProcessGrpID the primary key, so Rows.Find can
        ''' search the key index; returns Nothing when no row has that id, for example
        ''' FindByqUTFProcessGrpID("X") on a table without an "X" row.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function FindByqUTFProcessGrpID(ByVal qUTFProcessGrpID As String) As BoUTFProcessGrpCalsavoRow
            Return CType(Me.Rows.Find(New Object() {qUTFProcessGrpID}),BoUTFProcessGrpCalsavoRow)
        End Function
        
        ''' <summary>
        ''' The base Clone copies the schema into an instance made by CreateInstance; the copy's
        ''' column fields must then be bound to its own columns, otherwise they would point at
        ''' nothing.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Overrides Function Clone() As Global.System.Data.DataTable
            Dim cln As BoUTFProcessGrpCalsavoDataTable = CType(MyBase.Clone,BoUTFProcessGrpCalsavoDataTable)
            ' Without this the clone's typed column accessors would not refer to the clone's
            ' columns.
            cln.InitVars
            Return cln
        End Function
        
        ''' <summary>
        ''' Base Clone and Copy call this, which is why the cast in Clone to this typed table
        ''' succeeds.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
            Return New BoUTFProcessGrpCalsavoDataTable()
        End Function
        
        ''' <summary>
        ''' Looks each column up by name, so the names here must match those in InitClass; the name
        ''' lookup returns Nothing for an absent column, and the field is then left as Nothing
        ''' rather than raising an error.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Friend Sub InitVars()
            Me.columnqUTFProcessGrpID = MyBase.Columns("qUTFProcessGrpID")
            Me.columnDescription = MyBase.Columns("Description")
            Me.columnCurSeq = MyBase.Columns("CurSeq")
            Me.columnqCycle = MyBase.Columns("qCycle")
            Me.columnProcessDate = MyBase.Columns("ProcessDate")
            Me.columnLstProcessDate = MyBase.Columns("LstProcessDate")
            Me.columnProcessFlag = MyBase.Columns("ProcessFlag")
            Me.columnKeyInDate = MyBase.Columns("KeyInDate")
            Me.columnKeyInBy = MyBase.Columns("KeyInBy")
        End Sub
        
        ''' <summary>
        ''' The order of the Columns.Add calls fixes the ItemArray positions used by the value-based
        ''' AddBoUTFProcessGrpCalsavoRow overload.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Private Sub InitClass()
            Me.columnqUTFProcessGrpID = New Global.System.Data.DataColumn("qUTFProcessGrpID", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnqUTFProcessGrpID)
            Me.columnDescription = New Global.System.Data.DataColumn("Description", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnDescription)
            Me.columnCurSeq = New Global.System.Data.DataColumn("CurSeq", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCurSeq)
            Me.columnqCycle = New Global.System.Data.DataColumn("qCycle", GetType(Short), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnqCycle)
            Me.columnProcessDate = New Global.System.Data.DataColumn("ProcessDate", GetType(Date), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnProcessDate)
            Me.columnLstProcessDate = New Global.System.Data.DataColumn("LstProcessDate", GetType(Date), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnLstProcessDate)
            Me.columnProcessFlag = New Global.System.Data.DataColumn("ProcessFlag", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnProcessFlag)
            Me.columnKeyInDate = New Global.System.Data.DataColumn("KeyInDate", GetType(Date), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnKeyInDate)
            Me.columnKeyInBy = New Global.System.Data.DataColumn("KeyInBy", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnKeyInBy)
            ' The last argument True makes this unique constraint the table's primary key, which
            ' Rows.Find in FindByqUTFProcessGrpID relies on.
            Me.Constraints.Add(New Global.System.Data.UniqueConstraint("Constraint1", New Global.System.Data.DataColumn() {Me.columnqUTFProcessGrpID}, true))
            Me.columnqUTFProcessGrpID.AllowDBNull = false
            Me.columnqUTFProcessGrpID.Unique = true
            ' Assigning an id longer than 15 characters to this column throws, as do Description
            ' values over 500 characters and KeyInBy values over 50.
            Me.columnqUTFProcessGrpID.MaxLength = 15
            ' Every column is non-nullable, so all nine values must be set before the row is
            ' added, or Rows.Add throws.
            Me.columnDescription.AllowDBNull = false
            Me.columnDescription.MaxLength = 500
            Me.columnCurSeq.AllowDBNull = false
            Me.columnqCycle.AllowDBNull = false
            Me.columnProcessDate.AllowDBNull = false
            Me.columnLstProcessDate.AllowDBNull = false
            Me.columnProcessFlag.AllowDBNull = false
            Me.columnKeyInDate.AllowDBNull = false
            Me.columnKeyInBy.AllowDBNull = false
            Me.columnKeyInBy.MaxLength = 50
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function NewBoUTFProcessGrpCalsavoRow() As BoUTFProcessGrpCalsavoRow
            ' The row is detached until it is passed to AddBoUTFProcessGrpCalsavoRow, and all its
            ' columns start as DBNull.
            Return CType(Me.NewRow,BoUTFProcessGrpCalsavoRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            ' NewRow builds rows through this, which is what makes the casts to
            ' BoUTFProcessGrpCalsavoRow elsewhere succeed.
            Return New BoUTFProcessGrpCalsavoRow(builder)
        End Function
        
        ''' <summary>
        ''' Tells the base table which row class its typed row collection holds.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(BoUTFProcessGrpCalsavoRow)
        End Function
        
        ''' <summary>
        ''' The base handler runs first, so plain DataTable RowChanged subscribers are notified
        ''' before typed ones.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Protected Overrides Sub OnRowChanged(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanged(e)
            ' Checks the event's backing delegate so no typed argument object is built when nobody
            ' is listening.
            If (Not (Me.BoUTFProcessGrpCalsavoRowChangedEvent) Is Nothing) Then
                RaiseEvent BoUTFProcessGrpCalsavoRowChanged(Me, New BoUTFProcessGrpCalsavoRowChangeEvent(CType(e.Row,BoUTFProcessGrpCalsavoRow), e.Action))
            End If
        End Sub
        
        ''' <summary>
        ''' Mirrors OnRowChanged for the Changing phase, which fires before the new values are
        ''' committed to the row.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Protected Overrides Sub OnRowChanging(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanging(e)
            If (Not (Me.BoUTFProcessGrpCalsavoRowChangingEvent) Is Nothing) Then
                RaiseEvent BoUTFProcessGrpCalsavoRowChanging(Me, New BoUTFProcessGrpCalsavoRowChangeEvent(CType(e.Row,BoUTFProcessGrpCalsavoRow), e.Action))
            End If
        End Sub
        
        ''' <summary>
        ''' By the time this runs the row state is Deleted, so the typed argument carries the row
        ''' but its current values can no longer be read.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Protected Overrides Sub OnRowDeleted(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleted(e)
            If (Not (Me.BoUTFProcessGrpCalsavoRowDeletedEvent) Is Nothing) Then
                RaiseEvent BoUTFProcessGrpCalsavoRowDeleted(Me, New BoUTFProcessGrpCalsavoRowChangeEvent(CType(e.Row,BoUTFProcessGrpCalsavoRow), e.Action))
            End If
        End Sub
        
        ''' <summary>
        ''' Fires while the row still holds its values, before it is marked deleted.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Protected Overrides Sub OnRowDeleting(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleting(e)
            If (Not (Me.BoUTFProcessGrpCalsavoRowDeletingEvent) Is Nothing) Then
                RaiseEvent BoUTFProcessGrpCalsavoRowDeleting(Me, New BoUTFProcessGrpCalsavoRowChangeEvent(CType(e.Row,BoUTFProcessGrpCalsavoRow), e.Action))
            End If
        End Sub
        
        ''' <summary>
        ''' Rows.Remove detaches the row at once instead of marking it Deleted, so no pending
        ''' deletion is left for a later save to send.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub RemoveBoUTFProcessGrpCalsavoRow(ByVal row As BoUTFProcessGrpCalsavoRow)
            Me.Rows.Remove(row)
        End Sub
        
        ''' <summary>
        ''' Builds the XML schema type for this table: a sequence taking any number of XML Schema
        ''' elements followed by one diffgram element, plus fixed namespace and tableTypeName
        ''' attributes, and registers the data set's schema in xs unless an equal copy is already
        ''' there.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Shared Function GetTypedTableSchema(ByVal xs As Global.System.Xml.Schema.XmlSchemaSet) As Global.System.Xml.Schema.XmlSchemaComplexType
            Dim type As Global.System.Xml.Schema.XmlSchemaComplexType = New Global.System.Xml.Schema.XmlSchemaComplexType()
            Dim sequence As Global.System.Xml.Schema.XmlSchemaSequence = New Global.System.Xml.Schema.XmlSchemaSequence()
            ' A fresh data set instance is used only to read the namespace and the serializable
            ' schema.
            Dim ds As DsProUTFFo = New DsProUTFFo()
            Dim any1 As Global.System.Xml.Schema.XmlSchemaAny = New Global.System.Xml.Schema.XmlSchemaAny()
            any1.Namespace = "http://www.w3.org/2001/XMLSchema"
            any1.MinOccurs = New Decimal(0)
            any1.MaxOccurs = Decimal.MaxValue
            any1.ProcessContents = Global.System.Xml.Schema.XmlSchemaContentProcessing.Lax
            sequence.Items.Add(any1)
            Dim any2 As Global.System.Xml.Schema.XmlSchemaAny = New Global.System.Xml.Schema.XmlSchemaAny()
            any2.Namespace = "urn:schemas-microsoft-com:xml-diffgram-v1"
            any2.MinOccurs = New Decimal(1)
            any2.ProcessContents = Global.System.Xml.Schema.XmlSchemaContentProcessing.Lax
            sequence.Items.Add(any2)
            Dim attribute1 As Global.System.Xml.Schema.XmlSchemaAttribute = New Global.System.Xml.Schema.XmlSchemaAttribute()
            attribute1.Name = "namespace"
            attribute1.FixedValue = ds.Namespace
            type.Attributes.Add(attribute1)
            Dim attribute2 As Global.System.Xml.Schema.XmlSchemaAttribute = New Global.System.Xml.Schema.XmlSchemaAttribute()
            attribute2.Name = "tableTypeName"
            attribute2.FixedValue = "BoUTFProcessGrpCalsavoDataTable"
            type.Attributes.Add(attribute2)
            type.Particle = sequence
            Dim dsSchema As Global.System.Xml.Schema.XmlSchema = ds.GetSchemaSerializable
            ' When a schema with the same target namespace is already in the set, the code looks
            ' for an identical one so it is not added twice.
            If xs.Contains(dsSchema.TargetNamespace) Then
                Dim s1 As Global.System.IO.MemoryStream = New Global.System.IO.MemoryStream()
                Dim s2 As Global.System.IO.MemoryStream = New Global.System.IO.MemoryStream()
                Try 
                    Dim schema As Global.System.Xml.Schema.XmlSchema = Nothing
                    ' Serializes the data set's schema once; each candidate in the set is then
                    ' written to s2 and compared with it.
                    dsSchema.Write(s1)
                    Dim schemas As Global.System.Collections.IEnumerator = xs.Schemas(dsSchema.TargetNamespace).GetEnumerator
                    Do While schemas.MoveNext
                        schema = CType(schemas.Current,Global.System.Xml.Schema.XmlSchema)
                        ' Clears s2 so each candidate is compared on its own bytes rather than on
                        ' bytes left over from the previous one.
                        s2.SetLength(0)
                        schema.Write(s2)
                        ' Equal length is checked first as a cheap filter; schemas of 1200 and
                        ' 1180 bytes skip the byte loop.
                        If (s1.Length = s2.Length) Then
                            s1.Position = 0
                            s2.Position = 0
                            
                            ' Reads both streams in step and stops at the first byte that differs
                            ' or at the end of s1; the body is empty because ReadByte moves both
                            ' positions forward.
                            Do While ((s1.Position <> s1.Length)  _
                                        AndAlso (s1.ReadByte = s2.ReadByte))
                                
                                
                            Loop
                            ' For two 1200-byte schemas that differ at byte 40, s1's position
                            ' stops at 41, not 1200, so the next candidate is tried; reaching s1's
                            ' end returns without adding dsSchema again.
                            If (s1.Position = s1.Length) Then
                                Return type
                            End If
                        End If
                        
                    Loop
                Finally
                    ' The Finally block closes both streams on every exit, including the early
                    ' Return inside the loop.
                    If (Not (s1) Is Nothing) Then
                        s1.Close
                    End If
                    If (Not (s2) Is Nothing) Then
                        s2.Close
                    End If
                End Try
            End If
            ' Reached when no candidate matched, or when no schema for that namespace was present
            ' at all.
            xs.Add(dsSchema)
            Return type
        End Function
    End Class
    
    '''<summary>
    '''Represents the strongly named DataTable class.
    '''</summary>
    <Global.System.Serializable(),  _
     Global.System.Xml.Serialization.XmlSchemaProviderAttribute("GetTypedTableSchema")>  _
    Partial Public Class aaUTFTransactionLimitCalsavoDataTable
        Inherits Global.System.Data.TypedTableBase(Of aaUTFTransactionLimitCalsavoRow)
        
        ''' <summary>
        ''' These fields back the Column properties; InitClass creates them and InitVars binds them
        ''' again to a cloned or deserialized table's columns.
        ''' </summary>
        Private columnType As Global.System.Data.DataColumn
        
        Private columnFieldName As Global.System.Data.DataColumn
        
        Private columnFieldValue As Global.System.Data.DataColumn
        
        Private columnCurrency As Global.System.Data.DataColumn
        
        Private columnMinAmt As Global.System.Data.DataColumn
        
        Private columnMaxAmt As Global.System.Data.DataColumn
        
        ''' <summary>
        ''' TableName is set before InitClass; BeginInit and EndInit hold back constraint processing
        ''' until every column has been added.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub New()
            MyBase.New
            Me.TableName = "aaUTFTransactionLimitCalsavo"
            Me.BeginInit
            Me.InitClass
            Me.EndInit
        End Sub
        
        ''' <summary>
        ''' Copies table-level settings from another table but not its columns or rows; table must
        ''' belong to a DataSet, because each setting is compared with that data set's value.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Friend Sub New(ByVal table As Global.System.Data.DataTable)
            MyBase.New
            Me.TableName = table.TableName
            ' A setting is copied only when it differs from the data set's, so settings the table
            ' shares with its data set keep following the data set.
            If (table.CaseSensitive <> table.DataSet.CaseSensitive) Then
                Me.CaseSensitive = table.CaseSensitive
            End If
            ' Locales are compared by their culture names, so two distinct CultureInfo objects for
            ' the same culture count as equal and nothing is copied.
            If (table.Locale.ToString <> table.DataSet.Locale.ToString) Then
                Me.Locale = table.Locale
            End If
            If (table.Namespace <> table.DataSet.Namespace) Then
                Me.Namespace = table.Namespace
            End If
            Me.Prefix = table.Prefix
            Me.MinimumCapacity = table.MinimumCapacity
        End Sub
        
        ''' <summary>
        ''' The base constructor restores the columns from the serialized data; only InitVars is
        ''' called, so the columns are bound rather than added a second time.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Protected Sub New(ByVal info As Global.System.Runtime.Serialization.SerializationInfo, ByVal context As Global.System.Runtime.Serialization.StreamingContext)
            MyBase.New(info, context)
            Me.InitVars
        End Sub
        
        ''' <summary>
        ''' Returns Nothing if InitVars found no column of that name.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property TypeColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnType
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property FieldNameColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnFieldName
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property FieldValueColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnFieldValue
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property CurrencyColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnCurrency
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property MinAmtColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnMinAmt
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property MaxAmtColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnMaxAmt
            End Get
        End Property
        
        ''' <summary>
        ''' Browsable(False) hides this from designer property grids; the value is the same as
        ''' Rows.Count and includes rows marked Deleted that are still in the collection.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0"),  _
         Global.System.ComponentModel.Browsable(false)>  _
        Public ReadOnly Property Count() As Integer
            Get
                Return Me.Rows.Count
            End Get
        End Property
        
        ''' <summary>
        ''' An index outside 0 to Count - 1 throws from the Rows collection; the cast succeeds
        ''' because rows of this table are built as aaUTFTransactionLimitCalsavoRow.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Default ReadOnly Property Item(ByVal index As Integer) As aaUTFTransactionLimitCalsavoRow
            Get
                Return CType(Me.Rows(index),aaUTFTransactionLimitCalsavoRow)
            End Get
        End Property
        
        ''' <summary>
        ''' Typed Changing and Changed notifications for limit rows; handlers get the row already
        ''' cast to aaUTFTransactionLimitCalsavoRow together with the change action.
        ''' </summary>
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Event aaUTFTransactionLimitCalsavoRowChanging As aaUTFTransactionLimitCalsavoRowChangeEventHandler
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Event aaUTFTransactionLimitCalsavoRowChanged As aaUTFTransactionLimitCalsavoRowChangeEventHandler
        
    End Class
    
End Class
End Namespace
