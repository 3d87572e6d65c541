' Defines the typed table of SELDALIX_MstJointAcctRow objects held by the DsProGenFo DataSet, with
' ten columns from joint_client_code to updated_ip. InitClass creates the columns and their
' constraints. InitVars finds existing columns by name and stores them in the column fields, so
' the column properties return the table's live DataColumn objects after cloning or
' deserialization. Rows are made through NewRow, which the NewRowFromBuilder override makes typed,
' and rows are added or removed through the Rows collection. Each row notification from the base
' table is raised again as a typed event. GetTypedTableSchema builds an XML schema type for the
' table and adds the DataSet's schema to the given set unless a matching one is already there.
Option Strict Off
Option Explicit On

Imports System.Runtime.Serialization

Namespace RenvaNor
Partial Public Class DsProGenFo
    Inherits Global.System.Data.DataSet
    
    Partial Public Class SELDALIX_MstJointAcctDataTable
        Inherits Global.System.Data.TypedTableBase(Of SELDALIX_MstJointAcctRow)
        
        ''' <summary>
        ''' Copies naming and table settings from an existing table, but no columns or rows.
        ''' CaseSensitive, Locale and Namespace are copied only when they differ from the owning
        ''' DataSet's values, so values this table would inherit from its DataSet are not fixed on
        ''' it. The constructor reads table.DataSet, so the source table must belong to a DataSet.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Friend Sub New(ByVal table As Global.System.Data.DataTable)
            MyBase.New
            Me.TableName = table.TableName
            If (table.CaseSensitive <> table.DataSet.CaseSensitive) Then
                Me.CaseSensitive = table.CaseSensitive
            End If
            ' Locales are compared by their culture name strings rather than by reference, so two
            ' separate CultureInfo objects for the same culture count as equal and nothing is
            ' copied.
            If (table.Locale.ToString <> table.DataSet.Locale.ToString) Then
                Me.Locale = table.Locale
            End If
            If (table.Namespace <> table.DataSet.Namespace) Then
                Me.Namespace = table.Namespace
            End If
            ' Prefix and MinimumCapacity are copied in every case, with no comparison against the
            ' DataSet.
            Me.Prefix = table.Prefix
            Me.MinimumCapacity = table.MinimumCapacity
        End Sub
        
        ''' <summary>
        ''' Rebuilds the table from serialized state. The base constructor restores the columns, and
        ''' InitVars must run after it to store those columns in the typed column fields that the
        ''' column properties read.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Protected Sub New(ByVal info As Global.System.Runtime.Serialization.SerializationInfo, ByVal context As Global.System.Runtime.Serialization.StreamingContext)
            MyBase.New(info, context)
            Me.InitVars
        End Sub
        
        ''' <summary>
        ''' Returns the DataColumn stored by InitClass or InitVars. Callers can use it to index rows
        ''' without looking the column up by name. The properties below follow the same pattern.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property joint_client_codeColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnjoint_client_code
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property client_codeColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnclient_code
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property approve_rightColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnapprove_right
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property priorityColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnpriority
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property created_byColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columncreated_by
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property created_atColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columncreated_at
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property created_ipColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columncreated_ip
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property updated_byColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnupdated_by
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property updated_atColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnupdated_at
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property updated_ipColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnupdated_ip
            End Get
        End Property
        
        ''' <summary>
        ''' Returns Rows.Count, which includes rows marked Deleted whose deletion has not yet been
        ''' accepted.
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
        ''' Looks a row up by its position in Rows and casts it to the typed row. An index outside 0
        ''' to Count-1 makes the Rows collection throw.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Default ReadOnly Property Item(ByVal index As Integer) As SELDALIX_MstJointAcctRow
            Get
                Return CType(Me.Rows(index),SELDALIX_MstJointAcctRow)
            End Get
        End Property
        
        ''' <summary>
        ''' Appends a row that was created by this table's NewRow. Rows.Add rejects a row that
        ''' already belongs to a table.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Overloads Sub AddSELDALIX_MstJointAcctRow(ByVal row As SELDALIX_MstJointAcctRow)
            Me.Rows.Add(row)
        End Sub
        
        ''' <summary>
        ''' Creates a row and appends it in one step. Values are placed by position, one array entry
        ''' per column. For example, priority is the fourth argument, so it goes into the Integer
        ''' priority column at index 3. A value that cannot be converted to its column's type or
        ''' breaks a column constraint raises an exception, and no row is returned.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Overloads Function AddSELDALIX_MstJointAcctRow(ByVal joint_client_code As String, ByVal client_code As String, ByVal approve_right As String, ByVal priority As Integer, ByVal created_by As String, ByVal created_at As Date, ByVal created_ip As String, ByVal updated_by As String, ByVal updated_at As String, ByVal updated_ip As String) As SELDALIX_MstJointAcctRow
            Dim rowSELDALIX_MstJointAcctRow As SELDALIX_MstJointAcctRow = CType(Me.NewRow,SELDALIX_MstJointAcctRow)
            ' Index 0 holds joint_client_code and index 9 holds updated_ip. The array must have
            ' exactly the ten entries in the order the columns were added.
            Dim columnValuesArray() As Object = New Object() {joint_client_code, client_code, approve_right, priority, created_by, created_at, created_ip, updated_by, updated_at, updated_ip}
            rowSELDALIX_MstJointAcctRow.ItemArray = columnValuesArray
            ' Rows.Add raises RowChanging and RowChanged with action Add. These reach the typed
            ' events through the overrides further down.
            Me.Rows.Add(rowSELDALIX_MstJointAcctRow)
            Return rowSELDALIX_MstJointAcctRow
        End Function
        
        ''' <summary>
        ''' MyBase.Clone copies only the schema, not the rows, and builds the new table through
        ''' CreateInstance, which makes this cast valid. InitVars then stores the clone's own
        ''' columns in its fields, so the clone's column properties refer to the clone's columns.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Overrides Function Clone() As Global.System.Data.DataTable
            Dim cln As SELDALIX_MstJointAcctDataTable = CType(MyBase.Clone,SELDALIX_MstJointAcctDataTable)
            cln.InitVars
            Return cln
        End Function
        
        ''' <summary>
        ''' Base operations such as Clone and Copy call this to get an empty instance of this typed
        ''' class instead of a plain DataTable.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
            Return New SELDALIX_MstJointAcctDataTable()
        End Function
        
        ''' <summary>
        ''' Finds each column by name in the existing collection and creates none. If a name is
        ''' missing, the lookup returns Nothing and that field is left as Nothing.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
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
        
        ''' <summary>
        ''' Adds columns to the table, so it only fits a table that does not have these columns yet.
        ''' Running it again would make Columns.Add throw for the duplicate names. Tables whose
        ''' columns already exist use InitVars.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Private Sub InitClass()
            ' Columns are added in a fixed order. Positional code such as ItemArray in
            ' AddSELDALIX_MstJointAcctRow depends on this order.
            Me.columnjoint_client_code = New Global.System.Data.DataColumn("joint_client_code", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnjoint_client_code)
            Me.columnclient_code = New Global.System.Data.DataColumn("client_code", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnclient_code)
            Me.columnapprove_right = New Global.System.Data.DataColumn("approve_right", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnapprove_right)
            Me.columnpriority = New Global.System.Data.DataColumn("priority", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnpriority)
            Me.columncreated_by = New Global.System.Data.DataColumn("created_by", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columncreated_by)
            Me.columncreated_at = New Global.System.Data.DataColumn("created_at", GetType(Date), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columncreated_at)
            Me.columncreated_ip = New Global.System.Data.DataColumn("created_ip", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columncreated_ip)
            Me.columnupdated_by = New Global.System.Data.DataColumn("updated_by", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnupdated_by)
            Me.columnupdated_at = New Global.System.Data.DataColumn("updated_at", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnupdated_at)
            Me.columnupdated_ip = New Global.System.Data.DataColumn("updated_ip", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnupdated_ip)
            ' joint_client_code, priority, created_by and created_at have AllowDBNull false. A row
            ' that has DBNull in any of these columns is rejected when it is added or its values
            ' are set.
            Me.columnjoint_client_code.AllowDBNull = false
            ' MaxLength counts characters. For example, a 16-character joint_client_code exceeds
            ' the limit of 15 and is refused.
            Me.columnjoint_client_code.MaxLength = 15
            ' A ReadOnly column can be given a value before its row is added to the table.
            ' Changing that value after the row is in the table throws.
            Me.columnclient_code.ReadOnly = true
            Me.columnclient_code.MaxLength = 30
            Me.columnapprove_right.ReadOnly = true
            Me.columnapprove_right.MaxLength = 4
            ' priority is an Integer column and cannot be null, so every row needs a number in it.
            Me.columnpriority.AllowDBNull = false
            Me.columncreated_by.AllowDBNull = false
            Me.columncreated_by.MaxLength = 20
            Me.columncreated_at.AllowDBNull = false
            ' created_ip is read-only once its row is added and holds at most 155 characters.
            Me.columncreated_ip.ReadOnly = true
            Me.columncreated_ip.MaxLength = 155
            Me.columnupdated_by.ReadOnly = true
            ' updated_by, updated_at and updated_ip each hold at most one character. For example,
            ' a two-character value in any of them is refused.
            Me.columnupdated_by.MaxLength = 1
            Me.columnupdated_at.ReadOnly = true
            Me.columnupdated_at.MaxLength = 1
            Me.columnupdated_ip.ReadOnly = true
            Me.columnupdated_ip.MaxLength = 1
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function NewSELDALIX_MstJointAcctRow() As SELDALIX_MstJointAcctRow
            ' The new row is detached. It must be added through AddSELDALIX_MstJointAcctRow or
            ' Rows.Add before it becomes part of the table.
            Return CType(Me.NewRow,SELDALIX_MstJointAcctRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            ' Makes NewRow produce SELDALIX_MstJointAcctRow instances. The casts in Item,
            ' NewSELDALIX_MstJointAcctRow and the row events depend on this.
            Return New SELDALIX_MstJointAcctRow(builder)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(SELDALIX_MstJointAcctRow)
        End Function
        
        ''' <summary>
        ''' Calls the base first, so plain RowChanged handlers run before the typed event. The typed
        ''' event args are created only when a handler is attached. e.Action tells handlers whether
        ''' the row was added, changed or committed.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Protected Overrides Sub OnRowChanged(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanged(e)
            If (Not (Me.SELDALIX_MstJointAcctRowChangedEvent) Is Nothing) Then
                RaiseEvent SELDALIX_MstJointAcctRowChanged(Me, New SELDALIX_MstJointAcctRowChangeEvent(CType(e.Row,SELDALIX_MstJointAcctRow), e.Action))
            End If
        End Sub
        
        ''' <summary>
        ''' Runs before a change is applied to the row. An exception thrown by a handler of either
        ''' event goes back to the code that made the change.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Protected Overrides Sub OnRowChanging(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanging(e)
            If (Not (Me.SELDALIX_MstJointAcctRowChangingEvent) Is Nothing) Then
                RaiseEvent SELDALIX_MstJointAcctRowChanging(Me, New SELDALIX_MstJointAcctRowChangeEvent(CType(e.Row,SELDALIX_MstJointAcctRow), e.Action))
            End If
        End Sub
        
        ''' <summary>
        ''' Runs after the row is marked Deleted. At that point, reading the row's current values
        ''' throws, so handlers must read DataRowVersion.Original.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Protected Overrides Sub OnRowDeleted(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleted(e)
            If (Not (Me.SELDALIX_MstJointAcctRowDeletedEvent) Is Nothing) Then
                RaiseEvent SELDALIX_MstJointAcctRowDeleted(Me, New SELDALIX_MstJointAcctRowChangeEvent(CType(e.Row,SELDALIX_MstJointAcctRow), e.Action))
            End If
        End Sub
        
        ''' <summary>
        ''' Runs before the row is marked Deleted, while its current values can still be read.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Protected Overrides Sub OnRowDeleting(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleting(e)
            If (Not (Me.SELDALIX_MstJointAcctRowDeletingEvent) Is Nothing) Then
                RaiseEvent SELDALIX_MstJointAcctRowDeleting(Me, New SELDALIX_MstJointAcctRowChangeEvent(CType(e.Row,SELDALIX_MstJointAcctRow), e.Action))
            End If
        End Sub
        
        ''' <summary>
        ''' Rows.Remove deletes the row and accepts the change at once, so the row leaves the table
        ''' and no pending deletion remains to be sent to a data source later. Calling Delete on the
        ''' row keeps it in the table, marked Deleted.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub RemoveSELDALIX_MstJointAcctRow(ByVal row As SELDALIX_MstJointAcctRow)
            Me.Rows.Remove(row)
        End Sub
        
        ''' <summary>
        ''' Builds the schema type that describes this table in XML. It is a sequence of any number
        ''' of elements from the XML Schema namespace followed by a diffgram element, plus fixed
        ''' attributes for the DataSet namespace and this table's type name. The DataSet schema is
        ''' added to xs only when the byte comparison below finds no match.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Shared Function GetTypedTableSchema(ByVal xs As Global.System.Xml.Schema.XmlSchemaSet) As Global.System.Xml.Schema.XmlSchemaComplexType
            Dim type As Global.System.Xml.Schema.XmlSchemaComplexType = New Global.System.Xml.Schema.XmlSchemaComplexType()
            Dim sequence As Global.System.Xml.Schema.XmlSchemaSequence = New Global.System.Xml.Schema.XmlSchemaSequence()
            ' A new DsProGenFo is created only to read its Namespace and its serializable schema.
            Dim ds As DsProGenFo = New DsProGenFo()
            Dim any1 As Global.System.Xml.Schema.XmlSchemaAny = New Global.System.Xml.Schema.XmlSchemaAny()
            any1.Namespace = "http://www.w3.org/2001/XMLSchema"
            ' MinOccurs 0 with MaxOccurs Decimal.MaxValue allows the schema-namespace elements to
            ' appear any number of times, including not at all.
            any1.MinOccurs = New Decimal(0)
            any1.MaxOccurs = Decimal.MaxValue
            ' Lax processing validates an element only when a declaration for it can be found, and
            ' otherwise accepts it.
            any1.ProcessContents = Global.System.Xml.Schema.XmlSchemaContentProcessing.Lax
            sequence.Items.Add(any1)
            Dim any2 As Global.System.Xml.Schema.XmlSchemaAny = New Global.System.Xml.Schema.XmlSchemaAny()
            any2.Namespace = "urn:schemas-microsoft-com:xml-diffgram-v1"
            ' MinOccurs 1 makes the diffgram element required. MaxOccurs keeps its default of one.
            any2.MinOccurs = New Decimal(1)
            any2.ProcessContents = Global.System.Xml.Schema.XmlSchemaContentProcessing.Lax
            sequence.Items.Add(any2)
            Dim attribute1 As Global.System.Xml.Schema.XmlSchemaAttribute = New Global.System.Xml.Schema.XmlSchemaAttribute()
            attribute1.Name = "namespace"
            attribute1.FixedValue = ds.Namespace
            type.Attributes.Add(attribute1)
            Dim attribute2 As Global.System.Xml.Schema.XmlSchemaAttribute = New Global.System.Xml.Schema.XmlSchemaAttribute()
            attribute2.Name = "tableTypeName"
            attribute2.FixedValue = "SELDALIX_MstJointAcctDataTable"
            type.Attributes.Add(attribute2)
            type.Particle = sequence
            Dim dsSchema As Global.System.Xml.Schema.XmlSchema = ds.GetSchemaSerializable
            ' Only schemas in xs with the DataSet's target namespace are compared. If xs has none,
            ' the code skips straight to adding the schema.
            If xs.Contains(dsSchema.TargetNamespace) Then
                Dim s1 As Global.System.IO.MemoryStream = New Global.System.IO.MemoryStream()
                Dim s2 As Global.System.IO.MemoryStream = New Global.System.IO.MemoryStream()
                Try 
                    Dim schema As Global.System.Xml.Schema.XmlSchema = Nothing
                    ' The DataSet schema is written to s1 once. Each candidate is written to s2,
                    ' which is cut to zero length first so that bytes left from a longer earlier
                    ' candidate cannot change the length test.
                    dsSchema.Write(s1)
                    Dim schemas As Global.System.Collections.IEnumerator = xs.Schemas(dsSchema.TargetNamespace).GetEnumerator
                    Do While schemas.MoveNext
                        schema = CType(schemas.Current,Global.System.Xml.Schema.XmlSchema)
                        s2.SetLength(0)
                        schema.Write(s2)
                        ' Equal lengths are checked first as a cheap filter. Only then are the
                        ' bytes read from both streams one at a time.
                        If (s1.Length = s2.Length) Then
                            s1.Position = 0
                            s2.Position = 0
                            
                            ' The loop reads one byte from each stream per step. It stops when s1
                            ' is used up or when the two bytes just read differ.
                            Do While ((s1.Position <> s1.Length)  _
                                        AndAlso (s1.ReadByte = s2.ReadByte))
                                
                                
                            Loop
                            ' When s1's position has reached its length, the candidate is taken to
                            ' be the same schema. The type is returned without adding the DataSet
                            ' schema again, for example when several tables of this DataSet are
                            ' described in the same set.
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
            ' Reached when no candidate matched or none existed. The DataSet schema is added to xs
            ' before the type is returned.
            xs.Add(dsSchema)
            Return type
        End Function
    End Class
    
End Class
End Namespace
