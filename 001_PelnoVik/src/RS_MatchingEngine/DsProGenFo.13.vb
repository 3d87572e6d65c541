' Defines the typed table for joint-account rows inside DsProGenFo, which layers ten named
' columns, typed row access, typed add and remove helpers and typed row events over DataTable.
' InitClass creates the column objects and their constraints. InitVars binds the cached column
' fields to whatever columns the base table holds, and it is re-run after deserialization and
' Clone so that the fields match the instance in use. Rows come in through the positional
' AddSELDALIX_MstJointAcctRow overload, or through NewSELDALIX_MstJointAcctRow followed by the row
' overload. Each base row event is re-raised with the typed row. GetTypedTableSchema describes the
' table for XML serialization and adds the dataset schema to the caller's set only when no
' matching copy is already there.
Option Strict Off
Option Explicit On

Imports System
Imports System.Data
Imports System.Runtime.Serialization
Imports System.Xml.Schema
Imports System.Xml.Serialization

Namespace RS_MatchingEngine
    
    Partial Public Class DsProGenFo
        Inherits DataSet
        
        Partial Public Class SELDALIX_MstJointAcctDataTable
            Inherits TypedTableBase(Of SELDALIX_MstJointAcctRow)
            
            ''' <summary>
            ''' Copies table-level settings from an existing table into this new, empty instance; no
            ''' columns or rows are copied here. The table passed in must belong to a DataSet,
            ''' because table.DataSet is dereferenced for each comparison, and a standalone table
            ''' would raise a NullReferenceException.
            ''' </summary>
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Friend Sub New(ByVal table As DataTable)
                MyBase.New
                Me.TableName = table.TableName
                ' CaseSensitive, Locale and Namespace are copied only when they differ from the
                ' owning dataset's value, so a setting that the source merely inherits is not
                ' pinned on this table.
                If (table.CaseSensitive <> table.DataSet.CaseSensitive) Then
                    Me.CaseSensitive = table.CaseSensitive
                End If
                ' Locales are compared by their string form, so two distinct CultureInfo objects
                ' that are both "en-US" count as equal and nothing is copied.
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
            ''' The base constructor restores columns and rows from the serialized data. InitVars
            ''' must follow, or every column property would return Nothing on the restored table.
            ''' </summary>
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Protected Sub New(ByVal info As SerializationInfo, ByVal context As StreamingContext)
                MyBase.New(info, context)
                Me.InitVars
            End Sub
            
            ''' <summary>
            ''' Each column property returns a field cached by InitClass or InitVars. It returns
            ''' Nothing until one of them has run, or when InitVars found no column by that name.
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
            ''' Rows.Count includes rows marked Deleted that have not yet been accepted, so it can
            ''' be larger than the number of live rows.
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
            ''' The cast always succeeds because NewRowFromBuilder makes every row of this table a
            ''' SELDALIX_MstJointAcctRow. An index outside 0 to Count - 1 throws from the Rows
            ''' collection.
            ''' </summary>
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Default ReadOnly Property Item(ByVal index As Integer) As SELDALIX_MstJointAcctRow
                Get
                    Return CType(Me.Rows(index),SELDALIX_MstJointAcctRow)
                End Get
            End Property
            
            ''' <summary>
            ''' The four typed events below are raised from the matching On* overrides, after the
            ''' base untyped event and only when at least one handler is attached.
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
            ''' The row must come from this table's NewSELDALIX_MstJointAcctRow and must not already
            ''' be in a table, otherwise Rows.Add throws.
            ''' </summary>
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Overloads Sub AddSELDALIX_MstJointAcctRow(ByVal row As SELDALIX_MstJointAcctRow)
                Me.Rows.Add(row)
            End Sub
            
            ''' <summary>
            ''' Builds, fills and attaches a row in one call. The row is returned so callers can
            ''' keep working with the attached instance.
            ''' </summary>
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Overloads Function AddSELDALIX_MstJointAcctRow( _
                        ByVal joint_client_code As String,  _
                        ByVal client_code As String,  _
                        ByVal approve_right As String,  _
                        ByVal priority As Integer,  _
                        ByVal created_by As String,  _
                        ByVal created_at As Date,  _
                        ByVal created_ip As String,  _
                        ByVal updated_by As String,  _
                        ByVal updated_at As String,  _
                        ByVal updated_ip As String) As SELDALIX_MstJointAcctRow
                Dim rowSELDALIX_MstJointAcctRow As SELDALIX_MstJointAcctRow = CType(Me.NewRow,SELDALIX_MstJointAcctRow)
                ' ItemArray assigns by position, so this array order must match the column
                ' ordinals set in InitClass. For example, priority is element 3 and lands in the
                ' priority column. A string longer than its column's MaxLength is rejected, so a
                ' 16-character joint_client_code fails against the limit of 15.
                Dim columnValuesArray() As Object = New Object() {joint_client_code, client_code, approve_right, priority, created_by, created_at, created_ip, updated_by, updated_at, updated_ip}
                ' Values go in while the row is still detached, which is when columns marked
                ' ReadOnly in InitClass can still be given values.
                rowSELDALIX_MstJointAcctRow.ItemArray = columnValuesArray
                ' Adding the row raises the Changing and Changed events with action Add, so typed
                ' handlers see the new row here.
                Me.Rows.Add(rowSELDALIX_MstJointAcctRow)
                Return rowSELDALIX_MstJointAcctRow
            End Function
            
            ''' <summary>
            ''' MyBase.Clone copies the schema into a fresh instance obtained from CreateInstance,
            ''' which is why the cast holds.
            ''' </summary>
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Overrides Function Clone() As DataTable
                Dim cln As SELDALIX_MstJointAcctDataTable = CType(MyBase.Clone,SELDALIX_MstJointAcctDataTable)
                ' Without InitVars the clone's column fields would stay Nothing instead of
                ' pointing at the clone's own columns.
                cln.InitVars
                Return cln
            End Function
            
            ''' <summary>
            ''' Supplies a bare instance of this exact type to the base class whenever it needs a
            ''' new table of the same kind, as Clone does.
            ''' </summary>
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Protected Overrides Function CreateInstance() As DataTable
                Return New SELDALIX_MstJointAcctDataTable()
            End Function
            
            ''' <summary>
            ''' Looks up each column by name. A column the table does not have leaves its field
            ''' Nothing rather than throwing, and the matching property then returns Nothing.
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
                ' The order of Columns.Add sets each column's ordinal, and
                ' AddSELDALIX_MstJointAcctRow relies on that order.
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
                ' Constraints are applied only after every column has been added, so the adds
                ' above run against unconstrained columns.
                Me.columnjoint_client_code.AllowDBNull = false
                ' MaxLength limits string length in characters; a value of 15 characters is
                ' accepted and a value of 16 is rejected.
                Me.columnjoint_client_code.MaxLength = 15
                ' A ReadOnly column can still be given a value on a detached row, as
                ' AddSELDALIX_MstJointAcctRow does, but not once the row is in the table.
                Me.columnclient_code.ReadOnly = true
                Me.columnclient_code.MaxLength = 30
                Me.columnapprove_right.ReadOnly = true
                Me.columnapprove_right.MaxLength = 4
                ' Value-type columns such as priority and created_at reject DBNull here; passing
                ' Nothing through the typed Add overload gives their default values instead of
                ' null.
                Me.columnpriority.AllowDBNull = false
                Me.columncreated_by.AllowDBNull = false
                Me.columncreated_by.MaxLength = 20
                Me.columncreated_at.AllowDBNull = false
                Me.columncreated_ip.ReadOnly = true
                Me.columncreated_ip.MaxLength = 155
                Me.columnupdated_by.ReadOnly = true
                Me.columnupdated_by.MaxLength = 1
                Me.columnupdated_at.ReadOnly = true
                Me.columnupdated_at.MaxLength = 1
                Me.columnupdated_ip.ReadOnly = true
                Me.columnupdated_ip.MaxLength = 1
            End Sub
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Function NewSELDALIX_MstJointAcctRow() As SELDALIX_MstJointAcctRow
                ' The new row is detached. It joins the table only through
                ' AddSELDALIX_MstJointAcctRow.
                Return CType(Me.NewRow,SELDALIX_MstJointAcctRow)
            End Function
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Protected Overrides Function NewRowFromBuilder(ByVal builder As DataRowBuilder) As DataRow
                ' Every row NewRow creates is of this type, which is what makes the casts in Item,
                ' NewSELDALIX_MstJointAcctRow and the event handlers hold.
                Return New SELDALIX_MstJointAcctRow(builder)
            End Function
            
            ''' <summary>
            ''' Reports the row class to the base table, which uses it wherever it must create rows
            ''' or row arrays of the right type.
            ''' </summary>
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Protected Overrides Function GetRowType() As System.Type
                Return GetType(SELDALIX_MstJointAcctRow)
            End Function
            
            ''' <summary>
            ''' The base call raises the untyped RowChanged first. The hidden event field is Nothing
            ''' when no handler is attached, which skips building the typed argument. e.Action
            ''' carries values such as Add, Change or Commit through unchanged.
            ''' </summary>
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Protected Overrides Sub OnRowChanged(ByVal e As DataRowChangeEventArgs)
                MyBase.OnRowChanged(e)
                If (Not (Me.SELDALIX_MstJointAcctRowChangedEvent) Is Nothing) Then
                    RaiseEvent SELDALIX_MstJointAcctRowChanged(Me, New SELDALIX_MstJointAcctRowChangeEvent(CType(e.Row,SELDALIX_MstJointAcctRow), e.Action))
                End If
            End Sub
            
            ''' <summary>
            ''' Changing fires before the change is applied, and an exception thrown by a handler
            ''' here propagates and stops the change.
            ''' </summary>
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Protected Overrides Sub OnRowChanging(ByVal e As DataRowChangeEventArgs)
                MyBase.OnRowChanging(e)
                If (Not (Me.SELDALIX_MstJointAcctRowChangingEvent) Is Nothing) Then
                    RaiseEvent SELDALIX_MstJointAcctRowChanging(Me, New SELDALIX_MstJointAcctRowChangeEvent(CType(e.Row,SELDALIX_MstJointAcctRow), e.Action))
                End If
            End Sub
            
            ''' <summary>
            ''' Deleted fires after the row's state has changed, so a handler reading the row's
            ''' current values can fail; original values may still be reachable through the row's
            ''' versions.
            ''' </summary>
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Protected Overrides Sub OnRowDeleted(ByVal e As DataRowChangeEventArgs)
                MyBase.OnRowDeleted(e)
                If (Not (Me.SELDALIX_MstJointAcctRowDeletedEvent) Is Nothing) Then
                    RaiseEvent SELDALIX_MstJointAcctRowDeleted(Me, New SELDALIX_MstJointAcctRowChangeEvent(CType(e.Row,SELDALIX_MstJointAcctRow), e.Action))
                End If
            End Sub
            
            ''' <summary>
            ''' Deleting fires before the row is marked, which gives handlers the last chance to
            ''' read current values or throw to stop the delete.
            ''' </summary>
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Protected Overrides Sub OnRowDeleting(ByVal e As DataRowChangeEventArgs)
                MyBase.OnRowDeleting(e)
                If (Not (Me.SELDALIX_MstJointAcctRowDeletingEvent) Is Nothing) Then
                    RaiseEvent SELDALIX_MstJointAcctRowDeleting(Me, New SELDALIX_MstJointAcctRowChangeEvent(CType(e.Row,SELDALIX_MstJointAcctRow), e.Action))
                End If
            End Sub
            
            ''' <summary>
            ''' Rows.Remove takes the row out of the collection at once instead of leaving it marked
            ''' Deleted, so a later adapter update sees no delete for it. The Deleting and Deleted
            ''' events still fire.
            ''' </summary>
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Sub RemoveSELDALIX_MstJointAcctRow(ByVal row As SELDALIX_MstJointAcctRow)
                Me.Rows.Remove(row)
            End Sub
            
            ''' <summary>
            ''' Builds the XML schema type for this table when it is serialized on its own. The
            ''' sequence is any content from the XML Schema namespace, zero or more times, followed
            ''' by exactly one diffgram element. Two fixed attributes name the dataset's namespace
            ''' and this table's type name.
            ''' </summary>
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Shared Function GetTypedTableSchema(ByVal xs As XmlSchemaSet) As XmlSchemaComplexType
                Dim type As XmlSchemaComplexType = New XmlSchemaComplexType()
                Dim sequence As XmlSchemaSequence = New XmlSchemaSequence()
                ' A throwaway DsProGenFo instance supplies both the namespace value and the full
                ' dataset schema.
                Dim ds As DsProGenFo = New DsProGenFo()
                Dim any1 As XmlSchemaAny = New XmlSchemaAny()
                any1.Namespace = "http://www.w3.org/2001/XMLSchema"
                any1.MinOccurs = New Decimal(0)
                any1.MaxOccurs = Decimal.MaxValue
                any1.ProcessContents = XmlSchemaContentProcessing.Lax
                sequence.Items.Add(any1)
                Dim any2 As XmlSchemaAny = New XmlSchemaAny()
                any2.Namespace = "urn:schemas-microsoft-com:xml-diffgram-v1"
                any2.MinOccurs = New Decimal(1)
                any2.ProcessContents = XmlSchemaContentProcessing.Lax
                sequence.Items.Add(any2)
                Dim attribute1 As XmlSchemaAttribute = New XmlSchemaAttribute()
                attribute1.Name = "namespace"
                attribute1.FixedValue = ds.Namespace
                type.Attributes.Add(attribute1)
                Dim attribute2 As XmlSchemaAttribute = New XmlSchemaAttribute()
                attribute2.Name = "tableTypeName"
                attribute2.FixedValue = "SELDALIX_MstJointAcctDataTable"
                type.Attributes.Add(attribute2)
                type.Particle = sequence
                ' The dataset schema is added to xs only if no schema with equal serialized
                ' content is already registered under the same target namespace.
                Dim dsSchema As XmlSchema = ds.GetSchemaSerializable
                If xs.Contains(dsSchema.TargetNamespace) Then
                    Dim s1 As System.IO.MemoryStream = New System.IO.MemoryStream()
                    Dim s2 As System.IO.MemoryStream = New System.IO.MemoryStream()
                    Try 
                        Dim schema As XmlSchema = Nothing
                        ' The dataset schema is serialized once into s1, and each candidate schema
                        ' is then serialized into s2 for comparison.
                        dsSchema.Write(s1)
                        Dim schemas As System.Collections.IEnumerator = xs.Schemas(dsSchema.TargetNamespace).GetEnumerator
                        Do While schemas.MoveNext
                            schema = CType(schemas.Current,XmlSchema)
                            ' s2 is cleared before each candidate so that bytes from an earlier,
                            ' longer schema cannot remain.
                            s2.SetLength(0)
                            schema.Write(s2)
                            ' Schemas of different serialized length cannot match, so only equal
                            ' lengths get the byte comparison.
                            If (s1.Length = s2.Length) Then
                                s1.Position = 0
                                s2.Position = 0
                                
                                ' Reads both streams in step and stops at the first pair of
                                ' unequal bytes or when s1 is exhausted. The empty body is
                                ' intended, because ReadByte in the condition does the advancing.
                                Do While ((s1.Position <> s1.Length)  _
                                            AndAlso (s1.ReadByte = s2.ReadByte))
                                    
                                    
                                Loop
                                ' Reaching the end of s1 counts as a match, so the type is
                                ' returned without adding a second copy of the schema to xs.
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
                ' This point is reached when xs has nothing under that namespace or no candidate
                ' matched, and the dataset schema is then registered before the type is returned.
                xs.Add(dsSchema)
                Return type
            End Function
        End Class
        
    End Class
    
End Namespace
