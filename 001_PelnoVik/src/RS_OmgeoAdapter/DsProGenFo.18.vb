' Defines a typed table, nested in the DsProGenFo dataset, that holds joint-account rows with ten
' columns: joint and single client codes, an approval right, a priority, and created/updated audit
' fields. InitClass builds the columns and their constraints, and InitVars rebinds the column
' fields by name whenever the columns come from somewhere else, such as deserialization or Clone.
' Rows are made through NewRowFromBuilder, so each row in the table is a SELDALIX_MstJointAcctRow
' and the indexer and Add methods can cast without checks. Base row notifications are passed on as
' typed events. GetTypedTableSchema describes the table for XML schema consumers and registers the
' dataset's schema in a schema set only if an identical copy is not already there.
Option Strict Off
Option Explicit On

Imports System
Imports System.Data
Imports System.Runtime.Serialization

Namespace RS_OmgeoAdapter
    
    Partial Public Class DsProGenFo
        Inherits Global.System.Data.DataSet
        
        Partial Public Class SELDALIX_MstJointAcctDataTable
            Inherits Global.System.Data.TypedTableBase(Of SELDALIX_MstJointAcctRow)
            
            ''' <summary>
            ''' Copies only table-level settings from another table. It adds no columns or rows and
            ''' does not bind the column fields, so those fields stay Nothing until InitVars runs
            ''' against columns that exist. The argument must belong to a DataSet, because its
            ''' DataSet is dereferenced for each comparison; a standalone table makes this throw.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Friend Sub New(ByVal table As Global.System.Data.DataTable)
                MyBase.New
                Me.TableName = table.TableName
                ' Each setting is copied only when it differs from the owning dataset's value.
                ' Where the two agree, the table keeps inheriting the setting from its own dataset
                ' instead of pinning a copy.
                If (table.CaseSensitive <> table.DataSet.CaseSensitive) Then
                    Me.CaseSensitive = table.CaseSensitive
                End If
                ' Locales are compared by their string form, so two culture objects with the same
                ' name count as equal and nothing is copied.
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
            ''' Deserialization path. The base constructor restores the columns and rows from the
            ''' stream, but InitClass does not run, so InitVars must look the columns up by name to
            ''' fill the typed column fields.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Protected Sub New(ByVal info As Global.System.Runtime.Serialization.SerializationInfo, ByVal context As Global.System.Runtime.Serialization.StreamingContext)
                MyBase.New(info, context)
                Me.InitVars
            End Sub
            
            ''' <summary>
            ''' Each column property returns the field set by InitClass or InitVars. It yields
            ''' Nothing if neither has run on this instance, for example on a table built with the
            ''' copy constructor.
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
            
            ''' <summary>
            ''' This column is typed String, unlike created_at, which is typed Date. Callers must
            ''' pass text here.
            ''' </summary>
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
            ''' Hidden from property grids and equal to Rows.Count, which includes rows marked
            ''' deleted but not yet accepted.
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
            ''' The cast cannot fail for rows created by this table, because NewRowFromBuilder makes
            ''' every row this type. An index outside 0 to Count-1 raises the collection's
            ''' out-of-range exception.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Default ReadOnly Property Item(ByVal index As Integer) As SELDALIX_MstJointAcctRow
                Get
                    Return CType(Me.Rows(index),SELDALIX_MstJointAcctRow)
                End Get
            End Property
            
            ''' <summary>
            ''' The four typed events are raised from the On... overrides below, after the matching
            ''' base DataTable event has run.
            ''' </summary>
            <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Event SELDALIX_MstJointAcctRowChanging As SELDALIX_MstJointAcctRowChangeEventHandler
            
            <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Event SELDALIX_MstJointAcctRowChanged As SELDALIX_MstJointAcctRowChangeEventHandler
            
            <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Event SELDALIX_MstJointAcctRowDeleting As SELDALIX_MstJointAcctRowChangeEventHandler
            
            <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Event SELDALIX_MstJointAcctRowDeleted As SELDALIX_MstJointAcctRowChangeEventHandler
            
            ''' <summary>
            ''' Adds a row already made with NewSELDALIX_MstJointAcctRow. The row must belong to
            ''' this table and must not already be attached, or Rows.Add throws.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Overloads Sub AddSELDALIX_MstJointAcctRow(ByVal row As SELDALIX_MstJointAcctRow)
                Me.Rows.Add(row)
            End Sub
            
            ''' <summary>
            ''' Builds, fills and attaches a row in one call and returns it so the caller can keep a
            ''' reference. Not-null and length rules from InitClass are enforced, so a
            ''' joint_client_code over 15 characters or a created_by over 20 characters makes the
            ''' call throw.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Overloads Function AddSELDALIX_MstJointAcctRow(ByVal joint_client_code As String, ByVal client_code As String, ByVal approve_right As String, ByVal priority As Integer, ByVal created_by As String, ByVal created_at As Date, ByVal created_ip As String, ByVal updated_by As String, ByVal updated_at As String, ByVal updated_ip As String) As SELDALIX_MstJointAcctRow
                Dim rowSELDALIX_MstJointAcctRow As SELDALIX_MstJointAcctRow = CType(Me.NewRow,SELDALIX_MstJointAcctRow)
                ' Array positions must match the column order in InitClass. Swapping two arguments
                ' of the same type, such as client_code and approve_right, would store the values
                ' in the wrong columns without any error.
                Dim columnValuesArray() As Object = New Object() {joint_client_code, client_code, approve_right, priority, created_by, created_at, created_ip, updated_by, updated_at, updated_ip}
                ' The row is still detached here, so values for columns marked ReadOnly can be
                ' set. After the row is added, those columns cannot be changed through the row.
                rowSELDALIX_MstJointAcctRow.ItemArray = columnValuesArray
                ' Not-null checks run at this point. Passing Nothing for joint_client_code or
                ' created_by leaves those columns without a value, and the add fails.
                Me.Rows.Add(rowSELDALIX_MstJointAcctRow)
                Return rowSELDALIX_MstJointAcctRow
            End Function
            
            ''' <summary>
            ''' Returns an empty table with the same schema and no rows. Calling InitVars is needed
            ''' because the cloned columns are new objects, and without it the typed column
            ''' properties of the copy would be Nothing.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Overrides Function Clone() As Global.System.Data.DataTable
                Dim cln As SELDALIX_MstJointAcctDataTable = CType(MyBase.Clone,SELDALIX_MstJointAcctDataTable)
                cln.InitVars
                Return cln
            End Function
            
            ''' <summary>
            ''' Called by the base class when it needs a fresh table, as in Clone or Copy, so the
            ''' result is this typed table and not a plain DataTable.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
                Return New SELDALIX_MstJointAcctDataTable()
            End Function
            
            ''' <summary>
            ''' Binds each typed field to the column of the same name. A name the collection lacks
            ''' leaves its field Nothing, so renaming a column in InitClass requires the same change
            ''' here.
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
            ''' Defines the schema: ten columns, followed by their constraints. Only
            ''' joint_client_code, priority, created_by and created_at reject nulls, and string
            ''' columns with MaxLength reject longer values when they are set.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Private Sub InitClass()
                ' Column order here sets the position of every value in ItemArray. The array built
                ' in AddSELDALIX_MstJointAcctRow depends on this order.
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
                ' joint_client_code is the only string column that is both not-null and
                ' length-limited; a 16-character code is rejected.
                Me.columnjoint_client_code.AllowDBNull = false
                Me.columnjoint_client_code.MaxLength = 15
                ' ReadOnly columns accept values only while a row is new. Updates to client_code,
                ' approve_right and the audit IP and updated fields must go through a new row.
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
                ' The three updated_* columns each allow at most one character, so any longer
                ' value raises an exception when it is assigned.
                Me.columnupdated_by.MaxLength = 1
                Me.columnupdated_at.ReadOnly = true
                Me.columnupdated_at.MaxLength = 1
                Me.columnupdated_ip.ReadOnly = true
                Me.columnupdated_ip.MaxLength = 1
            End Sub
            
            ''' <summary>
            ''' Returns a detached row with the table's schema. It is not part of Rows until passed
            ''' to AddSELDALIX_MstJointAcctRow.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Function NewSELDALIX_MstJointAcctRow() As SELDALIX_MstJointAcctRow
                Return CType(Me.NewRow,SELDALIX_MstJointAcctRow)
            End Function
            
            ''' <summary>
            ''' Hook the base NewRow goes through. Returning the typed row here is what makes every
            ''' cast to SELDALIX_MstJointAcctRow in this class succeed.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
                Return New SELDALIX_MstJointAcctRow(builder)
            End Function
            
            ''' <summary>
            ''' Tells the base class which row type to use when it creates row arrays.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Protected Overrides Function GetRowType() As Global.System.Type
                Return GetType(SELDALIX_MstJointAcctRow)
            End Function
            
            ''' <summary>
            ''' The typed Changed event is raised only when a handler is attached, and only after
            ''' base handlers have run. The row is cast to the typed row before the event object is
            ''' built.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Protected Overrides Sub OnRowChanged(ByVal e As Global.System.Data.DataRowChangeEventArgs)
                MyBase.OnRowChanged(e)
                ' Reads the compiler-provided event backing field. With no subscribers it is
                ' Nothing and no event object is allocated.
                If (Not (Me.SELDALIX_MstJointAcctRowChangedEvent) Is Nothing) Then
                    RaiseEvent SELDALIX_MstJointAcctRowChanged(Me, New SELDALIX_MstJointAcctRowChangeEvent(CType(e.Row,SELDALIX_MstJointAcctRow), e.Action))
                End If
            End Sub
            
            ''' <summary>
            ''' Changing fires before the change is committed. An exception thrown by a typed
            ''' handler therefore propagates out of the base row operation.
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
            ''' Deleted fires after the row is marked deleted. Reading the row's current values in a
            ''' handler at this point can fail, since a deleted row has no current version.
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
            ''' Deleting fires before the row is marked, while its values can still be read.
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
            ''' Rows.Remove takes the row out of the table entirely instead of marking it deleted. A
            ''' table adapter update will therefore send no delete for it; use the row's Delete
            ''' method when the removal must reach the database.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Sub RemoveSELDALIX_MstJointAcctRow(ByVal row As SELDALIX_MstJointAcctRow)
                Me.Rows.Remove(row)
            End Sub
            
            ''' <summary>
            ''' Builds an XML schema complex type that stands for this table in a larger schema,
            ''' such as one produced for a web service. As a side effect, it adds the dataset's own
            ''' schema to the passed set unless an identical schema is already present. The returned
            ''' type is the same either way.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Shared Function GetTypedTableSchema(ByVal xs As Global.System.Xml.Schema.XmlSchemaSet) As Global.System.Xml.Schema.XmlSchemaComplexType
                Dim type As Global.System.Xml.Schema.XmlSchemaComplexType = New Global.System.Xml.Schema.XmlSchemaComplexType()
                Dim sequence As Global.System.Xml.Schema.XmlSchemaSequence = New Global.System.Xml.Schema.XmlSchemaSequence()
                ' A fresh dataset is created only to read its namespace and serializable schema;
                ' it holds no data.
                Dim ds As DsProGenFo = New DsProGenFo()
                ' The first wildcard lets any number of XML Schema elements appear, from zero up,
                ' with lax validation, so an inline schema may precede the data.
                Dim any1 As Global.System.Xml.Schema.XmlSchemaAny = New Global.System.Xml.Schema.XmlSchemaAny()
                any1.Namespace = "http://www.w3.org/2001/XMLSchema"
                any1.MinOccurs = New Decimal(0)
                any1.MaxOccurs = Decimal.MaxValue
                any1.ProcessContents = Global.System.Xml.Schema.XmlSchemaContentProcessing.Lax
                sequence.Items.Add(any1)
                ' The second wildcard requires one element from the diffgram namespace, the format
                ' a DataSet uses to carry rows with their change state.
                Dim any2 As Global.System.Xml.Schema.XmlSchemaAny = New Global.System.Xml.Schema.XmlSchemaAny()
                any2.Namespace = "urn:schemas-microsoft-com:xml-diffgram-v1"
                any2.MinOccurs = New Decimal(1)
                any2.ProcessContents = Global.System.Xml.Schema.XmlSchemaContentProcessing.Lax
                sequence.Items.Add(any2)
                ' Fixed attributes record the dataset namespace and the table type name, so a
                ' reader can map the XML back to this typed table.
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
                ' If no schema in the set shares the target namespace, nothing is compared and the
                ' dataset schema is added directly.
                If xs.Contains(dsSchema.TargetNamespace) Then
                    Dim s1 As Global.System.IO.MemoryStream = New Global.System.IO.MemoryStream()
                    Dim s2 As Global.System.IO.MemoryStream = New Global.System.IO.MemoryStream()
                    Try 
                        Dim schema As Global.System.Xml.Schema.XmlSchema = Nothing
                        ' The dataset schema is written once into s1; each candidate in the set is
                        ' then written into s2 and compared byte by byte.
                        dsSchema.Write(s1)
                        Dim schemas As Global.System.Collections.IEnumerator = xs.Schemas(dsSchema.TargetNamespace).GetEnumerator
                        Do While schemas.MoveNext
                            schema = CType(schemas.Current,Global.System.Xml.Schema.XmlSchema)
                            ' Truncating s2 before each write stops bytes left from a longer
                            ' earlier candidate from spoiling the comparison.
                            s2.SetLength(0)
                            schema.Write(s2)
                            ' Length is checked first as a cheap filter. For example, a 500-byte
                            ' candidate against a 512-byte s1 is skipped without reading any
                            ' bytes.
                            If (s1.Length = s2.Length) Then
                                s1.Position = 0
                                s2.Position = 0
                                
                                ' Advances both streams together while bytes match. With two
                                ' 512-byte streams that differ at byte 40, the loop stops with
                                ' s1.Position at 41, because ReadByte already moved past the
                                ' mismatch.
                                Do While ((s1.Position <> s1.Length)  _
                                            AndAlso (s1.ReadByte = s2.ReadByte))
                                    
                                    
                                Loop
                                ' Only a run that reached the end of s1 means every byte matched.
                                ' The schema is then already in the set, so the method returns
                                ' without adding it a second time.
                                If (s1.Position = s1.Length) Then
                                    Return type
                                End If
                            End If
                            
                        Loop
                    Finally
                        ' The streams are closed on every path, including the early return on a
                        ' match.
                        If (Not (s1) Is Nothing) Then
                            s1.Close
                        End If
                        If (Not (s2) Is Nothing) Then
                            s2.Close
                        End If
                    End Try
                End If
                ' Reached when no identical schema was found. A schema with the same target
                ' namespace but different content is still added next to the existing ones.
                xs.Add(dsSchema)
                Return type
            End Function
        End Class
        
    End Class
    
End Namespace
