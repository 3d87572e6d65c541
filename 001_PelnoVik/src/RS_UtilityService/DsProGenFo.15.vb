' Defines a strongly typed DataTable of ten columns, nested in the DsProGenFo data set, whose rows
' are always created as SELDALIX_MstJointAcctRow objects. InitClass creates the columns in a fixed
' order and sets their null, length and read-only rules, while InitVars re-binds the per-column
' fields by name whenever columns come from elsewhere, as after deserialization or Clone. Row
' creation flows through NewRow into NewRowFromBuilder, and the positional Add overload fills a
' detached row before attaching it. Base row-change notifications are forwarded as typed events.
' GetTypedTableSchema supplies an XML schema type for the table and registers the data set schema
' in a schema set at most once per identical copy.
Option Strict Off
Option Explicit On

Imports System
Imports System.ComponentModel
Imports System.Data
Imports System.Runtime.Serialization
Imports System.Xml.Serialization

Namespace RS_UtilityService
    
    Partial Public Class DsProGenFo
        Inherits DataSet
        
        Partial Public Class SELDALIX_MstJointAcctDataTable
            Inherits TypedTableBase(Of SELDALIX_MstJointAcctRow)
            
            ''' <summary>
            ''' Builds a table that takes its name, prefix and capacity from an existing table but
            ''' copies no columns or rows. The source table must belong to a DataSet, because its
            ''' DataSet properties are read without a check.
            ''' </summary>
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Friend Sub New(ByVal table As DataTable)
                MyBase.New
                Me.TableName = table.TableName
                ' CaseSensitive, Locale and Namespace are copied only when the source table
                ' overrides its data set's value, so a table that merely inherited them keeps
                ' inheriting through its own parent.
                If (table.CaseSensitive <> table.DataSet.CaseSensitive) Then
                    Me.CaseSensitive = table.CaseSensitive
                End If
                ' Locales are compared by culture name, so two separate culture objects with the
                ' same name count as equal and nothing is copied.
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
            ''' Serialization constructor: the base restores the columns from the stream, and
            ''' InitVars then binds the typed column fields to them by name. Without that call,
            ''' every ...Column accessor would return Nothing.
            ''' </summary>
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Protected Sub New(ByVal info As SerializationInfo, ByVal context As StreamingContext)
                MyBase.New(info, context)
                Me.InitVars
            End Sub
            
            ''' <summary>
            ''' Each accessor returns the DataColumn object held in a field that InitClass or
            ''' InitVars assigns. Indexing a row by this object avoids a name lookup.
            ''' </summary>
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property joint_client_codeColumn() As DataColumn
                Get
                    Return Me.columnjoint_client_code
                End Get
            End Property
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property client_codeColumn() As DataColumn
                Get
                    Return Me.columnclient_code
                End Get
            End Property
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property approve_rightColumn() As DataColumn
                Get
                    Return Me.columnapprove_right
                End Get
            End Property
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property priorityColumn() As DataColumn
                Get
                    Return Me.columnpriority
                End Get
            End Property
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property created_byColumn() As DataColumn
                Get
                    Return Me.columncreated_by
                End Get
            End Property
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property created_atColumn() As DataColumn
                Get
                    Return Me.columncreated_at
                End Get
            End Property
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property created_ipColumn() As DataColumn
                Get
                    Return Me.columncreated_ip
                End Get
            End Property
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property updated_byColumn() As DataColumn
                Get
                    Return Me.columnupdated_by
                End Get
            End Property
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property updated_atColumn() As DataColumn
                Get
                    Return Me.columnupdated_at
                End Get
            End Property
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property updated_ipColumn() As DataColumn
                Get
                    Return Me.columnupdated_ip
                End Get
            End Property
            
            ''' <summary>
            ''' Counts every entry in Rows, including rows marked Deleted that have not yet been
            ''' removed by AcceptChanges. Browsable(false) hides it from designer property grids.
            ''' </summary>
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0"),  _
             System.ComponentModel.Browsable(false)>  _
            Public ReadOnly Property Count() As Integer
                Get
                    Return Me.Rows.Count
                End Get
            End Property
            
            ''' <summary>
            ''' Casts the row at the given position to the typed row. An index outside 0 to Count
            ''' minus 1 makes the Rows indexer throw.
            ''' </summary>
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Default ReadOnly Property Item(ByVal index As Integer) As SELDALIX_MstJointAcctRow
                Get
                    Return CType(Me.Rows(index),SELDALIX_MstJointAcctRow)
                End Get
            End Property
            
            ''' <summary>
            ''' The four typed events below are raised only from the OnRow overrides in this class,
            ''' after the base table has handled the matching untyped event.
            ''' </summary>
            <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Event SELDALIX_MstJointAcctRowChanging As SELDALIX_MstJointAcctRowChangeEventHandler
            
            <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Event SELDALIX_MstJointAcctRowChanged As SELDALIX_MstJointAcctRowChangeEventHandler
            
            <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Event SELDALIX_MstJointAcctRowDeleting As SELDALIX_MstJointAcctRowChangeEventHandler
            
            <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Event SELDALIX_MstJointAcctRowDeleted As SELDALIX_MstJointAcctRowChangeEventHandler
            
            ''' <summary>
            ''' Adds a row that was made by NewSELDALIX_MstJointAcctRow. Rows.Add throws if the row
            ''' already belongs to this or another table, or if a column with AllowDBNull false
            ''' still holds a null.
            ''' </summary>
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Overloads Sub AddSELDALIX_MstJointAcctRow(ByVal row As SELDALIX_MstJointAcctRow)
                Me.Rows.Add(row)
            End Sub
            
            ''' <summary>
            ''' Fills a new row by position, so the parameter order must match the column order set
            ''' in InitClass. updated_at is typed String here to match its String column, while
            ''' created_at is a Date.
            ''' </summary>
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Overloads Function AddSELDALIX_MstJointAcctRow(ByVal joint_client_code As String, ByVal client_code As String, ByVal approve_right As String, ByVal priority As Integer, ByVal created_by As String, ByVal created_at As Date, ByVal created_ip As String, ByVal updated_by As String, ByVal updated_at As String, ByVal updated_ip As String) As SELDALIX_MstJointAcctRow
                Dim rowSELDALIX_MstJointAcctRow As SELDALIX_MstJointAcctRow = CType(Me.NewRow,SELDALIX_MstJointAcctRow)
                ' Integer priority and Date created_at are boxed into the array. Each value is
                ' converted to its column's type when the array is assigned.
                Dim columnValuesArray() As Object = New Object() {joint_client_code, client_code, approve_right, priority, created_by, created_at, created_ip, updated_by, updated_at, updated_ip}
                ' ItemArray is set while the row is still detached. Values can be written to the
                ' read-only columns only at this stage, and a string longer than its column's
                ' MaxLength throws at this point. For example, a 16-character joint_client_code
                ' fails against the limit of 15.
                rowSELDALIX_MstJointAcctRow.ItemArray = columnValuesArray
                ' The row is attached only after all values are in place, so the null checks on
                ' the non-nullable columns see the final values.
                Me.Rows.Add(rowSELDALIX_MstJointAcctRow)
                Return rowSELDALIX_MstJointAcctRow
            End Function
            
            ''' <summary>
            ''' The base Clone copies the schema into a new instance from CreateInstance, but the
            ''' typed column fields of that copy start unset.
            ''' </summary>
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Overrides Function Clone() As DataTable
                Dim cln As SELDALIX_MstJointAcctDataTable = CType(MyBase.Clone,SELDALIX_MstJointAcctDataTable)
                ' Binds the clone's fields to the clone's own columns. Without this call, its
                ' accessors would return Nothing instead of columns from this table.
                cln.InitVars
                Return cln
            End Function
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Protected Overrides Function CreateInstance() As DataTable
                ' Base Clone and Copy call this, so their results are
                ' SELDALIX_MstJointAcctDataTable instances and the casts on them succeed.
                Return New SELDALIX_MstJointAcctDataTable()
            End Function
            
            ''' <summary>
            ''' Re-binds each column field by looking up the column name in the current Columns
            ''' collection. A name that is absent yields Nothing rather than an error, so the names
            ''' must match those used in InitClass exactly.
            ''' </summary>
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Friend Sub InitVars()
                Me.columnjoint_client_code = MyBase.Columns("joint_client_code")
                Me.columnclient_code = MyBase.Columns("client_code")
                Me.columnapprove_right = MyBase.Columns("approve_right")
                Me.columnpriority = MyBase.Columns("priority")
                Me.columncreated_by = MyBase.Columns("created_by")
                Me.columncreated_at = MyBase.Columns("created_at")
                Me.columncreated_ip = MyBase.Columns("created_ip")
                Me.columnupdated_by = MyBase.Columns("updated_by")
                Me.columnupdated_at = MyBase.Columns("updated_at")
                Me.columnupdated_ip = MyBase.Columns("updated_ip")
            End Sub
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Private Sub InitClass()
                ' Add order fixes the column order. The value array in the
                ' AddSELDALIX_MstJointAcctRow overload depends on this order, so both must change
                ' together.
                Me.columnjoint_client_code = New DataColumn("joint_client_code", GetType(String), Nothing, System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnjoint_client_code)
                Me.columnclient_code = New DataColumn("client_code", GetType(String), Nothing, System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnclient_code)
                Me.columnapprove_right = New DataColumn("approve_right", GetType(String), Nothing, System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnapprove_right)
                Me.columnpriority = New DataColumn("priority", GetType(Integer), Nothing, System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnpriority)
                Me.columncreated_by = New DataColumn("created_by", GetType(String), Nothing, System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columncreated_by)
                Me.columncreated_at = New DataColumn("created_at", GetType(Date), Nothing, System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columncreated_at)
                Me.columncreated_ip = New DataColumn("created_ip", GetType(String), Nothing, System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columncreated_ip)
                Me.columnupdated_by = New DataColumn("updated_by", GetType(String), Nothing, System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnupdated_by)
                Me.columnupdated_at = New DataColumn("updated_at", GetType(String), Nothing, System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnupdated_at)
                Me.columnupdated_ip = New DataColumn("updated_ip", GetType(String), Nothing, System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnupdated_ip)
                ' Four columns reject nulls: joint_client_code, priority, created_by and
                ' created_at. Every row must give them values before it is added.
                Me.columnjoint_client_code.AllowDBNull = false
                Me.columnjoint_client_code.MaxLength = 15
                ' Six columns are ReadOnly: client_code, approve_right, created_ip, updated_by,
                ' updated_at and updated_ip. Their values can be set while a row is detached, but
                ' assigning to them after the row is in a table throws.
                Me.columnclient_code.ReadOnly = true
                Me.columnclient_code.MaxLength = 30
                Me.columnapprove_right.ReadOnly = true
                Me.columnapprove_right.MaxLength = 4
                Me.columnpriority.AllowDBNull = false
                Me.columncreated_by.AllowDBNull = false
                Me.columncreated_by.MaxLength = 20
                Me.columncreated_at.AllowDBNull = false
                Me.columncreated_ip.ReadOnly = true
                Me.columncreated_ip.MaxLength = 155
                Me.columnupdated_by.ReadOnly = true
                ' The three updated_ columns each have MaxLength 1. Any value longer than one
                ' character, such as "ab", is rejected when it is assigned.
                Me.columnupdated_by.MaxLength = 1
                Me.columnupdated_at.ReadOnly = true
                Me.columnupdated_at.MaxLength = 1
                Me.columnupdated_ip.ReadOnly = true
                Me.columnupdated_ip.MaxLength = 1
            End Sub
            
            ''' <summary>
            ''' Goes through NewRow, so the result carries this table's columns and default values
            ''' but is detached until it is added.
            ''' </summary>
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Function NewSELDALIX_MstJointAcctRow() As SELDALIX_MstJointAcctRow
                Return CType(Me.NewRow,SELDALIX_MstJointAcctRow)
            End Function
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Protected Overrides Function NewRowFromBuilder(ByVal builder As DataRowBuilder) As DataRow
                ' Every NewRow call goes through here, which is what makes the cast in
                ' NewSELDALIX_MstJointAcctRow valid.
                Return New SELDALIX_MstJointAcctRow(builder)
            End Function
            
            ''' <summary>
            ''' Tells the base table which row type it manages, so that typed row arrays it builds
            ''' are created as SELDALIX_MstJointAcctRow.
            ''' </summary>
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Protected Overrides Function GetRowType() As System.Type
                Return GetType(SELDALIX_MstJointAcctRow)
            End Function
            
            ''' <summary>
            ''' Each of the four overrides first lets the base raise its untyped event, then raises
            ''' the typed event only if a handler is attached. The row is cast, which is valid
            ''' because every row in this table comes from NewRowFromBuilder.
            ''' </summary>
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Protected Overrides Sub OnRowChanged(ByVal e As DataRowChangeEventArgs)
                MyBase.OnRowChanged(e)
                If (Not (Me.SELDALIX_MstJointAcctRowChangedEvent) Is Nothing) Then
                    RaiseEvent SELDALIX_MstJointAcctRowChanged(Me, New SELDALIX_MstJointAcctRowChangeEvent(CType(e.Row,SELDALIX_MstJointAcctRow), e.Action))
                End If
            End Sub
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Protected Overrides Sub OnRowChanging(ByVal e As DataRowChangeEventArgs)
                MyBase.OnRowChanging(e)
                If (Not (Me.SELDALIX_MstJointAcctRowChangingEvent) Is Nothing) Then
                    RaiseEvent SELDALIX_MstJointAcctRowChanging(Me, New SELDALIX_MstJointAcctRowChangeEvent(CType(e.Row,SELDALIX_MstJointAcctRow), e.Action))
                End If
            End Sub
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Protected Overrides Sub OnRowDeleted(ByVal e As DataRowChangeEventArgs)
                MyBase.OnRowDeleted(e)
                If (Not (Me.SELDALIX_MstJointAcctRowDeletedEvent) Is Nothing) Then
                    RaiseEvent SELDALIX_MstJointAcctRowDeleted(Me, New SELDALIX_MstJointAcctRowChangeEvent(CType(e.Row,SELDALIX_MstJointAcctRow), e.Action))
                End If
            End Sub
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Protected Overrides Sub OnRowDeleting(ByVal e As DataRowChangeEventArgs)
                MyBase.OnRowDeleting(e)
                If (Not (Me.SELDALIX_MstJointAcctRowDeletingEvent) Is Nothing) Then
                    RaiseEvent SELDALIX_MstJointAcctRowDeleting(Me, New SELDALIX_MstJointAcctRowChangeEvent(CType(e.Row,SELDALIX_MstJointAcctRow), e.Action))
                End If
            End Sub
            
            ''' <summary>
            ''' Rows.Remove detaches the row at once instead of marking it Deleted. As a result, an
            ''' adapter that saves changes never sees it as a deletion.
            ''' </summary>
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Sub RemoveSELDALIX_MstJointAcctRow(ByVal row As SELDALIX_MstJointAcctRow)
                Me.Rows.Remove(row)
            End Sub
            
            ''' <summary>
            ''' Returns a complex type describing this table for XML serialization. As a side
            ''' effect, it makes sure the schema of the owning data set is present in the given
            ''' schema set.
            ''' </summary>
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Shared Function GetTypedTableSchema(ByVal xs As System.Xml.Schema.XmlSchemaSet) As System.Xml.Schema.XmlSchemaComplexType
                ' The type holds a sequence of two wildcards plus two attributes with fixed
                ' values. Serializers match these attributes to find the data set namespace and
                ' the table type name.
                Dim type As System.Xml.Schema.XmlSchemaComplexType = New System.Xml.Schema.XmlSchemaComplexType()
                Dim sequence As System.Xml.Schema.XmlSchemaSequence = New System.Xml.Schema.XmlSchemaSequence()
                ' A throwaway data set instance is created only to read its Namespace and its
                ' serializable schema.
                Dim ds As DsProGenFo = New DsProGenFo()
                ' The first wildcard accepts zero or more elements from the XML Schema namespace,
                ' which lets an inline schema appear.
                Dim any1 As System.Xml.Schema.XmlSchemaAny = New System.Xml.Schema.XmlSchemaAny()
                any1.Namespace = "http://www.w3.org/2001/XMLSchema"
                any1.MinOccurs = New Decimal(0)
                any1.MaxOccurs = Decimal.MaxValue
                any1.ProcessContents = System.Xml.Schema.XmlSchemaContentProcessing.Lax
                sequence.Items.Add(any1)
                ' The second wildcard requires exactly one element from the diffgram namespace,
                ' because MaxOccurs keeps its default of 1.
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
                attribute2.FixedValue = "SELDALIX_MstJointAcctDataTable"
                type.Attributes.Add(attribute2)
                type.Particle = sequence
                ' The schema is added to xs only if no byte-identical copy with the same target
                ' namespace is already there. This keeps repeated calls from registering
                ' duplicates.
                Dim dsSchema As System.Xml.Schema.XmlSchema = ds.GetSchemaSerializable
                If xs.Contains(dsSchema.TargetNamespace) Then
                    ' Both schemas are serialized to memory streams so they can be compared byte
                    ' for byte, not by object identity.
                    Dim s1 As System.IO.MemoryStream = New System.IO.MemoryStream()
                    Dim s2 As System.IO.MemoryStream = New System.IO.MemoryStream()
                    Try 
                        Dim schema As System.Xml.Schema.XmlSchema = Nothing
                        dsSchema.Write(s1)
                        ' Every schema already registered under the same target namespace is a
                        ' candidate. A match with any one of them ends the search.
                        Dim schemas As System.Collections.IEnumerator = xs.Schemas(dsSchema.TargetNamespace).GetEnumerator
                        Do While schemas.MoveNext
                            schema = CType(schemas.Current,System.Xml.Schema.XmlSchema)
                            ' The stream is emptied before each candidate is written, so bytes
                            ' from an earlier, longer schema cannot remain in it.
                            s2.SetLength(0)
                            schema.Write(s2)
                            ' Equal length is checked first as a cheap filter. Only candidates of
                            ' the same byte count are read byte by byte.
                            If (s1.Length = s2.Length) Then
                                s1.Position = 0
                                s2.Position = 0
                                
                                ' AndAlso stops reading once s1 is exhausted. On a mismatch, both
                                ' streams have already advanced past the differing byte. For
                                ' example, with 100-byte streams that differ at byte 40, the loop
                                ' exits with s1 at position 40, not 100.
                                Do While ((s1.Position <> s1.Length)  _
                                            AndAlso (s1.ReadByte = s2.ReadByte))
                                    
                                    
                                Loop
                                ' Reaching the end of s1 means every byte matched. The type is
                                ' returned without adding the schema, and the Finally block still
                                ' closes both streams.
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
                ' Reached when no identical schema was found, including when xs held nothing under
                ' this target namespace.
                xs.Add(dsSchema)
                Return type
            End Function
        End Class
        
    End Class
    
End Namespace
