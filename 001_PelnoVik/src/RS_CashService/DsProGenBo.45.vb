' Defines strongly typed DataTable classes nested in the DsProGenBo DataSet. The file holds the
' schema provider of FENNODEX_AIMS_NAVDataTable, the complete FENNODEX_AIMS_TSCFDataTable, and the
' fields and default constructor of SELDALIX_GetCNDNJournalEntriesDataTable. Each table caches its
' DataColumn objects in private fields. InitClass creates those fields on construction, and
' InitVars re-binds them by name after deserialization or cloning. The typed column properties,
' the row-add overloads and the change events all depend on those fields being set.
' GetTypedTableSchema gives the XML serializer a wrapper type for the table and adds the DataSet's
' schema to the caller's schema set, unless a matching one is already registered.
Option Strict Off
Option Explicit On

Imports System
Imports System.Data
Imports System.Runtime.Serialization
Imports System.Xml
Imports System.Xml.Schema
Imports System.Xml.Serialization

Namespace RS_CashService
    
    Partial Public Class DsProGenBo
        Inherits System.Data.DataSet
        
        Partial Public Class FENNODEX_AIMS_NAVDataTable
            Inherits System.Data.TypedTableBase(Of FENNODEX_AIMS_NAVRow)
            
            ''' <summary>
            ''' Builds the XML schema type the serializer uses for this table. The type accepts any
            ''' XML Schema content plus one diffgram element, and is tagged with the DataSet
            ''' namespace and the table class name. As a side effect it adds the DataSet's own
            ''' schema to xs, unless the byte comparison below finds an identical schema already
            ''' registered under the same target namespace. Either way the same complex type object
            ''' is returned.
            ''' </summary>
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
            Public Shared Function GetTypedTableSchema(ByVal xs As System.Xml.Schema.XmlSchemaSet) As System.Xml.Schema.XmlSchemaComplexType
                Dim type As System.Xml.Schema.XmlSchemaComplexType = New System.Xml.Schema.XmlSchemaComplexType()
                Dim sequence As System.Xml.Schema.XmlSchemaSequence = New System.Xml.Schema.XmlSchemaSequence()
                ' A throwaway DataSet instance, created only to read its Namespace and its
                ' serializable schema. Nothing else is done with it.
                Dim ds As DsProGenBo = New DsProGenBo()
                ' First wildcard: any number of elements from the XML Schema namespace, so an
                ' inline schema may appear zero or more times.
                Dim any1 As System.Xml.Schema.XmlSchemaAny = New System.Xml.Schema.XmlSchemaAny()
                any1.Namespace = "http://www.w3.org/2001/XMLSchema"
                any1.MinOccurs = New Decimal(0)
                ' In the schema object model, Decimal.MaxValue stands for maxOccurs="unbounded".
                any1.MaxOccurs = Decimal.MaxValue
                ' Lax processing validates wildcard content only where a matching schema is known,
                ' and otherwise lets it through.
                any1.ProcessContents = System.Xml.Schema.XmlSchemaContentProcessing.Lax
                sequence.Items.Add(any1)
                ' Second wildcard: exactly one required element from the diffgram namespace, which
                ' carries the table's rows and change state.
                Dim any2 As System.Xml.Schema.XmlSchemaAny = New System.Xml.Schema.XmlSchemaAny()
                any2.Namespace = "urn:schemas-microsoft-com:xml-diffgram-v1"
                any2.MinOccurs = New Decimal(1)
                any2.ProcessContents = System.Xml.Schema.XmlSchemaContentProcessing.Lax
                sequence.Items.Add(any2)
                Dim attribute1 As System.Xml.Schema.XmlSchemaAttribute = New System.Xml.Schema.XmlSchemaAttribute()
                attribute1.Name = "namespace"
                ' A fixed attribute value pins the wrapper type to this DataSet's namespace, so a
                ' reader can tell which DataSet the table belongs to.
                attribute1.FixedValue = ds.Namespace
                type.Attributes.Add(attribute1)
                Dim attribute2 As System.Xml.Schema.XmlSchemaAttribute = New System.Xml.Schema.XmlSchemaAttribute()
                attribute2.Name = "tableTypeName"
                ' The fixed tableTypeName is what tells this wrapper apart from the ones the other
                ' tables in the DataSet produce.
                attribute2.FixedValue = "FENNODEX_AIMS_NAVDataTable"
                type.Attributes.Add(attribute2)
                type.Particle = sequence
                ' GetSchemaSerializable yields the whole DataSet's schema, not a per-table one, so
                ' every table of DsProGenBo registers the same schema.
                Dim dsSchema As System.Xml.Schema.XmlSchema = ds.GetSchemaSerializable
                ' The comparison only runs when xs already holds something under this target
                ' namespace. For an empty set, control falls straight through to xs.Add.
                If xs.Contains(dsSchema.TargetNamespace) Then
                    ' Two memory streams hold serialized schemas. s1 is written once with this
                    ' DataSet's schema, and s2 is refilled for each candidate already in xs.
                    Dim s1 As System.IO.MemoryStream = New System.IO.MemoryStream()
                    Dim s2 As System.IO.MemoryStream = New System.IO.MemoryStream()
                    Try 
                        Dim schema As System.Xml.Schema.XmlSchema = Nothing
                        dsSchema.Write(s1)
                        ' Walks every schema registered under the same target namespace, since
                        ' more than one can share it.
                        Dim schemas As System.Collections.IEnumerator = xs.Schemas(dsSchema.TargetNamespace).GetEnumerator
                        Do While schemas.MoveNext
                            schema = CType(schemas.Current,System.Xml.Schema.XmlSchema)
                            ' Clearing s2 first keeps a longer earlier candidate from leaving
                            ' trailing bytes. Without it, s2's length would include old data and
                            ' no later candidate could match.
                            s2.SetLength(0)
                            schema.Write(s2)
                            ' Length is a cheap first filter. With s1 at 1200 bytes and a
                            ' candidate at 1180, the candidate is skipped without reading a byte.
                            ' Both positions are rewound only when the lengths agree.
                            If (s1.Length = s2.Length) Then
                                s1.Position = 0
                                s2.Position = 0
                                
                                ' The body is empty on purpose. The condition itself reads one
                                ' byte from each stream per pass and stops at the end of s1 or at
                                ' the first differing byte pair.
                                Do While ((s1.Position <> s1.Length)  _
                                            AndAlso (s1.ReadByte = s2.ReadByte))
                                    
                                    
                                Loop
                                ' When s1 reached its end, the streams are treated as equal. The
                                ' method returns early without adding dsSchema, so xs does not get
                                ' a duplicate schema for the same namespace.
                                If (s1.Position = s1.Length) Then
                                    Return type
                                End If
                            End If
                            
                        Loop
                    Finally
                        ' The Finally block also runs on the early Return inside the loop, so both
                        ' streams are closed on every exit path, including exceptions from Write.
                        If (Not (s1) Is Nothing) Then
                            s1.Close
                        End If
                        If (Not (s2) Is Nothing) Then
                            s2.Close
                        End If
                    End Try
                End If
                ' Reached when no candidate matched or nothing shared the namespace. The DataSet
                ' schema is added so the fixed namespace referenced by the returned type resolves
                ' in xs.
                xs.Add(dsSchema)
                Return type
            End Function
        End Class
        
        '''<summary>
        '''Represents the strongly named DataTable class.
        '''</summary>
        <System.Serializable(),  _
         System.Xml.Serialization.XmlSchemaProviderAttribute("GetTypedTableSchema")>  _
        Partial Public Class FENNODEX_AIMS_TSCFDataTable
            Inherits System.Data.TypedTableBase(Of FENNODEX_AIMS_TSCFRow)
            
            ''' <summary>
            ''' One field per column, cached so the typed column properties and the row class avoid
            ''' looking columns up by name. InitClass assigns them at construction and InitVars
            ''' re-assigns them after deserialization or Clone.
            ''' </summary>
            Private columnFieldID As System.Data.DataColumn
            
            Private columnSecurityIdType As System.Data.DataColumn
            
            Private columnSecurityID As System.Data.DataColumn
            
            Private columnAccountName As System.Data.DataColumn
            
            Private columnNumericValue As System.Data.DataColumn
            
            Private columnCharValue As System.Data.DataColumn
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
            Public Sub New()
                ' The table name is set before InitClass, and InitClass runs between BeginInit and
                ' EndInit so the columns are built as one initialization step.
                MyBase.New
                Me.TableName = "FENNODEX_AIMS_TSCF"
                Me.BeginInit
                Me.InitClass
                Me.EndInit
            End Sub
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
            Friend Sub New(ByVal table As System.Data.DataTable)
                MyBase.New
                Me.TableName = table.TableName
                ' CaseSensitive, Locale and Namespace are copied only when the source differs from
                ' its DataSet. Settings equal to the DataSet's are left to this table's own
                ' defaults.
                If (table.CaseSensitive <> table.DataSet.CaseSensitive) Then
                    Me.CaseSensitive = table.CaseSensitive
                End If
                ' Locales are compared by culture name through ToString, not by object reference.
                If (table.Locale.ToString <> table.DataSet.Locale.ToString) Then
                    Me.Locale = table.Locale
                End If
                If (table.Namespace <> table.DataSet.Namespace) Then
                    Me.Namespace = table.Namespace
                End If
                ' Prefix and MinimumCapacity are copied unconditionally, because they are not
                ' inherited from a DataSet.
                Me.Prefix = table.Prefix
                Me.MinimumCapacity = table.MinimumCapacity
            End Sub
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
            Protected Sub New(ByVal info As System.Runtime.Serialization.SerializationInfo, ByVal context As System.Runtime.Serialization.StreamingContext)
                ' The base constructor restores the columns from the serialized data. InitVars
                ' then points the cached fields at those restored columns, because InitClass is
                ' not called on this path.
                MyBase.New(info, context)
                Me.InitVars
            End Sub
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
            Public ReadOnly Property FieldIDColumn() As System.Data.DataColumn
                Get
                    Return Me.columnFieldID
                End Get
            End Property
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
            Public ReadOnly Property SecurityIdTypeColumn() As System.Data.DataColumn
                Get
                    Return Me.columnSecurityIdType
                End Get
            End Property
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
            Public ReadOnly Property SecurityIDColumn() As System.Data.DataColumn
                Get
                    Return Me.columnSecurityID
                End Get
            End Property
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
            Public ReadOnly Property AccountNameColumn() As System.Data.DataColumn
                Get
                    Return Me.columnAccountName
                End Get
            End Property
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
            Public ReadOnly Property NumericValueColumn() As System.Data.DataColumn
                Get
                    Return Me.columnNumericValue
                End Get
            End Property
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
            Public ReadOnly Property CharValueColumn() As System.Data.DataColumn
                Get
                    Return Me.columnCharValue
                End Get
            End Property
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0"),  _
             System.ComponentModel.Browsable(false)>  _
            Public ReadOnly Property Count() As Integer
                Get
                    ' Counts every row in the Rows collection, including rows still in the Deleted
                    ' state until changes are accepted.
                    Return Me.Rows.Count
                End Get
            End Property
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
            Public Default ReadOnly Property Item(ByVal index As Integer) As FENNODEX_AIMS_TSCFRow
                Get
                    ' The cast holds because every row of this table is created by
                    ' NewRowFromBuilder. An index outside 0 to Count-1 throws from the Rows
                    ' collection.
                    Return CType(Me.Rows(index),FENNODEX_AIMS_TSCFRow)
                End Get
            End Property
            
            ''' <summary>
            ''' The four typed events mirror the DataTable row events. They are raised from the
            ''' OnRow overrides after the base handling, with the row already cast to
            ''' FENNODEX_AIMS_TSCFRow.
            ''' </summary>
            <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
            Public Event FENNODEX_AIMS_TSCFRowChanging As FENNODEX_AIMS_TSCFRowChangeEventHandler
            
            <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
            Public Event FENNODEX_AIMS_TSCFRowChanged As FENNODEX_AIMS_TSCFRowChangeEventHandler
            
            <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
            Public Event FENNODEX_AIMS_TSCFRowDeleting As FENNODEX_AIMS_TSCFRowChangeEventHandler
            
            <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
            Public Event FENNODEX_AIMS_TSCFRowDeleted As FENNODEX_AIMS_TSCFRowChangeEventHandler
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
            Public Overloads Sub AddFENNODEX_AIMS_TSCFRow(ByVal row As FENNODEX_AIMS_TSCFRow)
                Me.Rows.Add(row)
            End Sub
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
            Public Overloads Function AddFENNODEX_AIMS_TSCFRow(ByVal FieldID As String, ByVal SecurityIdType As String, ByVal SecurityID As String, ByVal AccountName As String, ByVal NumericValue As Decimal, ByVal CharValue As Decimal) As FENNODEX_AIMS_TSCFRow
                Dim rowFENNODEX_AIMS_TSCFRow As FENNODEX_AIMS_TSCFRow = CType(Me.NewRow,FENNODEX_AIMS_TSCFRow)
                ' NumericValue and CharValue are boxed as Decimal here, matching the Decimal type
                ' of both columns.
                Dim columnValuesArray() As Object = New Object() {FieldID, SecurityIdType, SecurityID, AccountName, NumericValue, CharValue}
                rowFENNODEX_AIMS_TSCFRow.ItemArray = columnValuesArray
                Me.Rows.Add(rowFENNODEX_AIMS_TSCFRow)
                Return rowFENNODEX_AIMS_TSCFRow
            End Function
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
            Public Overrides Function Clone() As System.Data.DataTable
                ' The base Clone builds the copy through CreateInstance, so the cast to this class
                ' succeeds. The cloned columns are new objects, so InitVars must re-bind the
                ' fields, or the copy's column properties would return Nothing.
                Dim cln As FENNODEX_AIMS_TSCFDataTable = CType(MyBase.Clone,FENNODEX_AIMS_TSCFDataTable)
                cln.InitVars
                Return cln
            End Function
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
            Protected Overrides Function CreateInstance() As System.Data.DataTable
                ' Supplies the typed instance that Clone and other base-class copies start from.
                ' Without this override those copies would be plain DataTables.
                Return New FENNODEX_AIMS_TSCFDataTable()
            End Function
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
            Friend Sub InitVars()
                ' Lookups are by column name. A name missing from Columns leaves its field Nothing
                ' instead of throwing, so a renamed column shows up later as a null column
                ' property.
                Me.columnFieldID = MyBase.Columns("FieldID")
                Me.columnSecurityIdType = MyBase.Columns("SecurityIdType")
                Me.columnSecurityID = MyBase.Columns("SecurityID")
                Me.columnAccountName = MyBase.Columns("AccountName")
                Me.columnNumericValue = MyBase.Columns("NumericValue")
                Me.columnCharValue = MyBase.Columns("CharValue")
            End Sub
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
            Private Sub InitClass()
                ' The order of the Columns.Add calls fixes each column's ordinal. ItemArray in
                ' AddFENNODEX_AIMS_TSCFRow depends on that order.
                Me.columnFieldID = New System.Data.DataColumn("FieldID", GetType(String), Nothing, System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnFieldID)
                Me.columnSecurityIdType = New System.Data.DataColumn("SecurityIdType", GetType(String), Nothing, System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnSecurityIdType)
                Me.columnSecurityID = New System.Data.DataColumn("SecurityID", GetType(String), Nothing, System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnSecurityID)
                Me.columnAccountName = New System.Data.DataColumn("AccountName", GetType(String), Nothing, System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnAccountName)
                Me.columnNumericValue = New System.Data.DataColumn("NumericValue", GetType(Decimal), Nothing, System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnNumericValue)
                Me.columnCharValue = New System.Data.DataColumn("CharValue", GetType(Decimal), Nothing, System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnCharValue)
                ' ReadOnly and MaxLength are set after all columns are added. MaxLength applies to
                ' the string columns, and values longer than it are rejected with an exception.
                ' For example, a six-character FieldID exceeds the limit of 5.
                Me.columnFieldID.ReadOnly = true
                Me.columnFieldID.MaxLength = 5
                Me.columnSecurityIdType.ReadOnly = true
                Me.columnSecurityIdType.MaxLength = 3
                ' SecurityID and AccountName are the only columns that stay writable. The other
                ' four are marked ReadOnly.
                Me.columnSecurityID.MaxLength = 50
                Me.columnAccountName.MaxLength = 15
                Me.columnNumericValue.ReadOnly = true
                Me.columnCharValue.ReadOnly = true
            End Sub
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
            Public Function NewFENNODEX_AIMS_TSCFRow() As FENNODEX_AIMS_TSCFRow
                ' Returns a detached row with the typed shape. It is not in the table until passed
                ' to AddFENNODEX_AIMS_TSCFRow.
                Return CType(Me.NewRow,FENNODEX_AIMS_TSCFRow)
            End Function
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
            Protected Overrides Function NewRowFromBuilder(ByVal builder As System.Data.DataRowBuilder) As System.Data.DataRow
                ' Every row built by NewRow comes from here. This is why the CType casts to
                ' FENNODEX_AIMS_TSCFRow in Item and the event overrides do not fail.
                Return New FENNODEX_AIMS_TSCFRow(builder)
            End Function
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
            Protected Overrides Function GetRowType() As System.Type
                ' Reports the typed row class to the DataTable base, which uses it when it needs
                ' the row type, for example to create typed row arrays.
                Return GetType(FENNODEX_AIMS_TSCFRow)
            End Function
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
            Protected Overrides Sub OnRowChanged(ByVal e As System.Data.DataRowChangeEventArgs)
                ' The base handler runs first, so the untyped RowChanged event fires before the
                ' typed one.
                MyBase.OnRowChanged(e)
                ' The typed event is raised only when a handler is attached, so no
                ' FENNODEX_AIMS_TSCFRowChangeEvent object is built otherwise.
                If (Not (Me.FENNODEX_AIMS_TSCFRowChangedEvent) Is Nothing) Then
                    RaiseEvent FENNODEX_AIMS_TSCFRowChanged(Me, New FENNODEX_AIMS_TSCFRowChangeEvent(CType(e.Row,FENNODEX_AIMS_TSCFRow), e.Action))
                End If
            End Sub
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
            Protected Overrides Sub OnRowChanging(ByVal e As System.Data.DataRowChangeEventArgs)
                ' Changing fires before the change is committed. A handler that throws here stops
                ' the change, and the exception propagates from the base DataTable call that
                ' started it.
                MyBase.OnRowChanging(e)
                If (Not (Me.FENNODEX_AIMS_TSCFRowChangingEvent) Is Nothing) Then
                    RaiseEvent FENNODEX_AIMS_TSCFRowChanging(Me, New FENNODEX_AIMS_TSCFRowChangeEvent(CType(e.Row,FENNODEX_AIMS_TSCFRow), e.Action))
                End If
            End Sub
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
            Protected Overrides Sub OnRowDeleted(ByVal e As System.Data.DataRowChangeEventArgs)
                ' Deleted fires after the row's state is Deleted, so handlers can read only its
                ' original values.
                MyBase.OnRowDeleted(e)
                If (Not (Me.FENNODEX_AIMS_TSCFRowDeletedEvent) Is Nothing) Then
                    RaiseEvent FENNODEX_AIMS_TSCFRowDeleted(Me, New FENNODEX_AIMS_TSCFRowChangeEvent(CType(e.Row,FENNODEX_AIMS_TSCFRow), e.Action))
                End If
            End Sub
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
            Protected Overrides Sub OnRowDeleting(ByVal e As System.Data.DataRowChangeEventArgs)
                ' Deleting fires while the row still holds its current values, before the delete
                ' takes effect.
                MyBase.OnRowDeleting(e)
                If (Not (Me.FENNODEX_AIMS_TSCFRowDeletingEvent) Is Nothing) Then
                    RaiseEvent FENNODEX_AIMS_TSCFRowDeleting(Me, New FENNODEX_AIMS_TSCFRowChangeEvent(CType(e.Row,FENNODEX_AIMS_TSCFRow), e.Action))
                End If
            End Sub
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
            Public Sub RemoveFENNODEX_AIMS_TSCFRow(ByVal row As FENNODEX_AIMS_TSCFRow)
                ' Rows.Remove deletes the row and accepts the deletion at once. The row disappears
                ' without a Deleted state, so no delete is recorded for a later update.
                Me.Rows.Remove(row)
            End Sub
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
            Public Shared Function GetTypedTableSchema(ByVal xs As System.Xml.Schema.XmlSchemaSet) As System.Xml.Schema.XmlSchemaComplexType
                Dim type As System.Xml.Schema.XmlSchemaComplexType = New System.Xml.Schema.XmlSchemaComplexType()
                Dim sequence As System.Xml.Schema.XmlSchemaSequence = New System.Xml.Schema.XmlSchemaSequence()
                Dim ds As DsProGenBo = New DsProGenBo()
                Dim any1 As System.Xml.Schema.XmlSchemaAny = New System.Xml.Schema.XmlSchemaAny()
                any1.Namespace = "http://www.w3.org/2001/XMLSchema"
                any1.MinOccurs = New Decimal(0)
                any1.MaxOccurs = Decimal.MaxValue
                any1.ProcessContents = System.Xml.Schema.XmlSchemaContentProcessing.Lax
                sequence.Items.Add(any1)
                Dim any2 As System.Xml.Schema.XmlSchemaAny = New System.Xml.Schema.XmlSchemaAny()
                any2.Namespace = "urn:schemas-microsoft-com:xml-diffgram-v1"
                any2.MinOccurs = New Decimal(1)
                any2.ProcessContents = System.Xml.Schema.XmlSchemaContentProcessing.Lax
                sequence.Items.Add(any2)
                Dim attribute1 As System.Xml.Schema.XmlSchemaAttribute = New System.Xml.Schema.XmlSchemaAttribute()
                attribute1.Name = "namespace"
                attribute1.FixedValue = ds.Namespace
                type.Attributes.Add(attribute1)
                Dim attribute2 As System.Xml.Schema.XmlSchemaAttribute = New System.Xml.Schema.XmlSchemaAttribute()
                attribute2.Name = "tableTypeName"
                ' This name must match the class name, so the serializer can map the wrapper back
                ' to this table type.
                attribute2.FixedValue = "FENNODEX_AIMS_TSCFDataTable"
                type.Attributes.Add(attribute2)
                type.Particle = sequence
                Dim dsSchema As System.Xml.Schema.XmlSchema = ds.GetSchemaSerializable
                ' If another table of DsProGenBo already added the schema to this xs, the byte
                ' comparison below finds it and returns early.
                If xs.Contains(dsSchema.TargetNamespace) Then
                    Dim s1 As System.IO.MemoryStream = New System.IO.MemoryStream()
                    Dim s2 As System.IO.MemoryStream = New System.IO.MemoryStream()
                    Try 
                        Dim schema As System.Xml.Schema.XmlSchema = Nothing
                        dsSchema.Write(s1)
                        Dim schemas As System.Collections.IEnumerator = xs.Schemas(dsSchema.TargetNamespace).GetEnumerator
                        Do While schemas.MoveNext
                            schema = CType(schemas.Current,System.Xml.Schema.XmlSchema)
                            s2.SetLength(0)
                            schema.Write(s2)
                            If (s1.Length = s2.Length) Then
                                s1.Position = 0
                                s2.Position = 0
                                
                                Do While ((s1.Position <> s1.Length)  _
                                            AndAlso (s1.ReadByte = s2.ReadByte))
                                    
                                    
                                Loop
                                If (s1.Position = s1.Length) Then
                                    Return type
                                End If
                            End If
                            
                        Loop
                    Finally
                        If (Not (s1) Is Nothing) Then
                            s1.Close
                        End If
                        If (Not (s2) Is Nothing) Then
                            s2.Close
                        End If
                    End Try
                End If
                ' Only reached when no registered schema under the namespace matched the bytes in
                ' s1.
                xs.Add(dsSchema)
                Return type
            End Function
        End Class
        
        '''<summary>
        '''Represents the strongly named DataTable class.
        '''</summary>
        <System.Serializable(),  _
         System.Xml.Serialization.XmlSchemaProviderAttribute("GetTypedTableSchema")>  _
        Partial Public Class SELDALIX_GetCNDNJournalEntriesDataTable
            Inherits System.Data.TypedTableBase(Of SELDALIX_GetCNDNJournalEntriesRow)
            
            ''' <summary>
            ''' Nineteen cached column fields, one per column of the table. They follow the same
            ''' field-per-column pattern as FENNODEX_AIMS_TSCFDataTable.
            ''' </summary>
            Private columnOP_PK_ID As System.Data.DataColumn
            
            Private columnUW_order_no As System.Data.DataColumn
            
            Private columnclient_code As System.Data.DataColumn
            
            Private columnBFECode As System.Data.DataColumn
            
            Private columnbranch As System.Data.DataColumn
            
            Private columnfund_id As System.Data.DataColumn
            
            Private columnfund_currency As System.Data.DataColumn
            
            Private columnnav As System.Data.DataColumn
            
            Private columnnet_amount As System.Data.DataColumn
            
            Private columnm_net_amount As System.Data.DataColumn
            
            Private columnunit As System.Data.DataColumn
            
            Private columncurrency As System.Data.DataColumn
            
            Private columncurrency_rate As System.Data.DataColumn
            
            Private columnm_currency_rate As System.Data.DataColumn
            
            Private columnremark As System.Data.DataColumn
            
            Private columntype As System.Data.DataColumn
            
            Private columnworkflow_code As System.Data.DataColumn
            
            Private columnref_no As System.Data.DataColumn
            
            Private columnip_address As System.Data.DataColumn
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
            Public Sub New()
                MyBase.New
                ' The constructor follows the same order as FENNODEX_AIMS_TSCFDataTable. The name
                ' is set first, and the column setup is bracketed by BeginInit and EndInit.
                Me.TableName = "SELDALIX_GetCNDNJournalEntries"
                Me.BeginInit
                Me.InitClass
                Me.EndInit
            End Sub
            
        End Class
        
    End Class
    
End Namespace
