' Defines two typed tables nested in the dsCALSAVOGeneral DataSet: one holds qRptType, Description
' and TableName strings, the other holds many string columns such as vaRptName, nvProcedure and
' UDParamList. Each table caches its DataColumn objects in private fields, so the typed ...Column
' properties return them directly instead of looking columns up by name. In the first table,
' InitClass creates the columns once, and InitVars re-binds the fields by name after Clone. Row
' events pass through overridden DataTable hooks, which call the base first and then raise typed
' events that carry the typed row and its DataRowAction. GetTypedTableSchema builds the XML schema
' type for the first table and adds the owning DataSet's schema to the caller's set only if no
' identical copy is already there.
Option Strict Off
Option Explicit On

Imports System
Imports System.ComponentModel
Imports System.Data
Imports System.Diagnostics
Imports System.Xml.Serialization
Imports System.Runtime.Serialization

Namespace RS_Setting
Partial Public Class dsCALSAVOGeneral
    Inherits DataSet
    
    Partial Public Class paaDORDAVIORptTypeSelectByAssociateByRptTypeDataTable
        Inherits TypedTableBase(Of paaDORDAVIORptTypeSelectByAssociateByRptTypeRow)
        
        ''' <summary>
        ''' Returns the field that InitClass or InitVars sets; it stays Nothing until one of them
        ''' has run on this instance.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property TableNameColumn() As DataColumn
            Get
                Return Me.columnTableName
            End Get
        End Property
        
        ''' <summary>
        ''' Hidden from property grids by Browsable(false). The count is Rows.Count, so it includes
        ''' rows marked Deleted until AcceptChanges removes them.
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
        ''' Indexes Rows and casts the result; an out-of-range index throws from the row collection.
        ''' The cast always succeeds because NewRowFromBuilder makes every row of this table the
        ''' typed row class.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Default ReadOnly Property Item(ByVal index As Integer) As paaDORDAVIORptTypeSelectByAssociateByRptTypeRow
            Get
                Return CType(Me.Rows(index),paaDORDAVIORptTypeSelectByAssociateByRptTypeRow)
            End Get
        End Property
        
        ''' <summary>
        ''' These four typed events are raised by the On* overrides below, only after the matching
        ''' base DataTable handlers have run.
        ''' </summary>
        <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Event paaDORDAVIORptTypeSelectByAssociateByRptTypeRowChanging As paaDORDAVIORptTypeSelectByAssociateByRptTypeRowChangeEventHandler
        
        <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Event paaDORDAVIORptTypeSelectByAssociateByRptTypeRowChanged As paaDORDAVIORptTypeSelectByAssociateByRptTypeRowChangeEventHandler
        
        <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Event paaDORDAVIORptTypeSelectByAssociateByRptTypeRowDeleting As paaDORDAVIORptTypeSelectByAssociateByRptTypeRowChangeEventHandler
        
        <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Event paaDORDAVIORptTypeSelectByAssociateByRptTypeRowDeleted As paaDORDAVIORptTypeSelectByAssociateByRptTypeRowChangeEventHandler
        
        ''' <summary>
        ''' Adds a row built by NewpaaDORDAVIORptTypeSelectByAssociateByRptTypeRow. Rows.Add throws
        ''' if the row already belongs to a table, and adding it raises the Changing and Changed
        ''' events with the Add action.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Overloads Sub AddpaaDORDAVIORptTypeSelectByAssociateByRptTypeRow(ByVal row As paaDORDAVIORptTypeSelectByAssociateByRptTypeRow)
            Me.Rows.Add(row)
        End Sub
        
        ''' <summary>
        ''' Creates, fills and adds a row in one call; the three arguments map by position to the
        ''' column order fixed in InitClass.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Overloads Function AddpaaDORDAVIORptTypeSelectByAssociateByRptTypeRow(ByVal qRptType As String, ByVal Description As String, ByVal TableName As String) As paaDORDAVIORptTypeSelectByAssociateByRptTypeRow
            ' NewRow goes through NewRowFromBuilder, so the cast to the typed row cannot fail.
            Dim rowpaaDORDAVIORptTypeSelectByAssociateByRptTypeRow As paaDORDAVIORptTypeSelectByAssociateByRptTypeRow = CType(Me.NewRow,paaDORDAVIORptTypeSelectByAssociateByRptTypeRow)
            ' The array order must match the column order qRptType, Description, TableName; if
            ' InitClass changes the order, values land in the wrong columns.
            Dim columnValuesArray() As Object = New Object() {qRptType, Description, TableName}
            ' The values are set while the row is still detached, because qRptType and Description
            ' are ReadOnly, which blocks edits only after a row is in the table. A value over
            ' MaxLength is rejected; for example, a 60-character qRptType exceeds the limit of 50.
            rowpaaDORDAVIORptTypeSelectByAssociateByRptTypeRow.ItemArray = columnValuesArray
            ' Adding fires OnRowChanging and then OnRowChanged with DataRowAction.Add, so typed
            ' subscribers see the new row.
            Me.Rows.Add(rowpaaDORDAVIORptTypeSelectByAssociateByRptTypeRow)
            Return rowpaaDORDAVIORptTypeSelectByAssociateByRptTypeRow
        End Function
        
        ''' <summary>
        ''' The base Clone copies structure but not rows, and it builds the copy through
        ''' CreateInstance, which makes the cast safe.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Overrides Function Clone() As DataTable
            Dim cln As paaDORDAVIORptTypeSelectByAssociateByRptTypeDataTable = CType(MyBase.Clone,paaDORDAVIORptTypeSelectByAssociateByRptTypeDataTable)
            ' Without this call, the copy's cached column fields would be Nothing, and its typed
            ' ...Column properties would return Nothing even though the columns exist.
            cln.InitVars
            Return cln
        End Function
        
        ''' <summary>
        ''' The base DataTable calls this when cloning or copying, so those copies are this typed
        ''' class rather than a plain DataTable.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Protected Overrides Function CreateInstance() As DataTable
            Return New paaDORDAVIORptTypeSelectByAssociateByRptTypeDataTable()
        End Function
        
        ''' <summary>
        ''' Binds each field to the column of the same name. The string indexer returns Nothing for
        ''' a missing name, so a renamed column leaves its field Nothing instead of throwing here.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Friend Sub InitVars()
            Me.columnqRptType = MyBase.Columns("qRptType")
            Me.columnDescription = MyBase.Columns("Description")
            Me.columnTableName = MyBase.Columns("TableName")
        End Sub
        
        ''' <summary>
        ''' Runs on a fresh table to create the three string columns in a fixed order;
        ''' AddpaaDORDAVIORptTypeSelectByAssociateByRptTypeRow depends on that order.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Private Sub InitClass()
            Me.columnqRptType = New DataColumn("qRptType", GetType(String), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnqRptType)
            Me.columnDescription = New DataColumn("Description", GetType(String), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnDescription)
            Me.columnTableName = New DataColumn("TableName", GetType(String), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnTableName)
            ' ReadOnly is set after the columns are added; it freezes qRptType and Description for
            ' rows already in the table, while TableName stays editable.
            Me.columnqRptType.ReadOnly = true
            Me.columnqRptType.MaxLength = 50
            Me.columnDescription.ReadOnly = true
            Me.columnDescription.MaxLength = 200
            Me.columnTableName.MaxLength = 100
        End Sub
        
        ''' <summary>
        ''' Returns a detached typed row that is not counted in Rows and raises no events until it
        ''' is passed to the Add overload that takes a row.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function NewpaaDORDAVIORptTypeSelectByAssociateByRptTypeRow() As paaDORDAVIORptTypeSelectByAssociateByRptTypeRow
            Return CType(Me.NewRow,paaDORDAVIORptTypeSelectByAssociateByRptTypeRow)
        End Function
        
        ''' <summary>
        ''' The base NewRow delegates here, which is why every row this table creates is of the
        ''' typed row class.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Protected Overrides Function NewRowFromBuilder(ByVal builder As DataRowBuilder) As DataRow
            Return New paaDORDAVIORptTypeSelectByAssociateByRptTypeRow(builder)
        End Function
        
        ''' <summary>
        ''' Tells the base DataTable which row class to use when it needs arrays of rows.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Protected Overrides Function GetRowType() As System.Type
            Return GetType(paaDORDAVIORptTypeSelectByAssociateByRptTypeRow)
        End Function
        
        ''' <summary>
        ''' The base call comes first, so untyped RowChanged handlers run before the typed event.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Protected Overrides Sub OnRowChanged(ByVal e As DataRowChangeEventArgs)
            MyBase.OnRowChanged(e)
            ' Me.…ChangedEvent is the hidden delegate field behind the event; testing it against
            ' Nothing skips building event arguments when nobody has subscribed.
            If (Not (Me.paaDORDAVIORptTypeSelectByAssociateByRptTypeRowChangedEvent) Is Nothing) Then
                RaiseEvent paaDORDAVIORptTypeSelectByAssociateByRptTypeRowChanged(Me, New paaDORDAVIORptTypeSelectByAssociateByRptTypeRowChangeEvent(CType(e.Row,paaDORDAVIORptTypeSelectByAssociateByRptTypeRow), e.Action))
            End If
        End Sub
        
        ''' <summary>
        ''' Runs before the change is committed; as in the base DataTable, an exception from a
        ''' handler stops the change.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Protected Overrides Sub OnRowChanging(ByVal e As DataRowChangeEventArgs)
            MyBase.OnRowChanging(e)
            If (Not (Me.paaDORDAVIORptTypeSelectByAssociateByRptTypeRowChangingEvent) Is Nothing) Then
                RaiseEvent paaDORDAVIORptTypeSelectByAssociateByRptTypeRowChanging(Me, New paaDORDAVIORptTypeSelectByAssociateByRptTypeRowChangeEvent(CType(e.Row,paaDORDAVIORptTypeSelectByAssociateByRptTypeRow), e.Action))
            End If
        End Sub
        
        ''' <summary>
        ''' Raised after the row is marked Deleted, so its current values can no longer be read
        ''' through the row.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Protected Overrides Sub OnRowDeleted(ByVal e As DataRowChangeEventArgs)
            MyBase.OnRowDeleted(e)
            If (Not (Me.paaDORDAVIORptTypeSelectByAssociateByRptTypeRowDeletedEvent) Is Nothing) Then
                RaiseEvent paaDORDAVIORptTypeSelectByAssociateByRptTypeRowDeleted(Me, New paaDORDAVIORptTypeSelectByAssociateByRptTypeRowChangeEvent(CType(e.Row,paaDORDAVIORptTypeSelectByAssociateByRptTypeRow), e.Action))
            End If
        End Sub
        
        ''' <summary>
        ''' Raised while the row's values are still readable, before it is marked Deleted.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Protected Overrides Sub OnRowDeleting(ByVal e As DataRowChangeEventArgs)
            MyBase.OnRowDeleting(e)
            If (Not (Me.paaDORDAVIORptTypeSelectByAssociateByRptTypeRowDeletingEvent) Is Nothing) Then
                RaiseEvent paaDORDAVIORptTypeSelectByAssociateByRptTypeRowDeleting(Me, New paaDORDAVIORptTypeSelectByAssociateByRptTypeRowChangeEvent(CType(e.Row,paaDORDAVIORptTypeSelectByAssociateByRptTypeRow), e.Action))
            End If
        End Sub
        
        ''' <summary>
        ''' Rows.Remove deletes the row and accepts the deletion at once, so no pending delete is
        ''' left for a later update to send; to keep one, call Delete on the row instead.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub RemovepaaDORDAVIORptTypeSelectByAssociateByRptTypeRow(ByVal row As paaDORDAVIORptTypeSelectByAssociateByRptTypeRow)
            Me.Rows.Remove(row)
        End Sub
        
        ''' <summary>
        ''' Builds the schema type for this table, made of a sequence of two wildcards and two fixed
        ''' attributes. It then makes sure the DataSet's own schema is in xs, adding it only when no
        ''' identical schema is present.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Shared Function GetTypedTableSchema(ByVal xs As Xml.Schema.XmlSchemaSet) As Xml.Schema.XmlSchemaComplexType
            Dim type As Xml.Schema.XmlSchemaComplexType = New Xml.Schema.XmlSchemaComplexType()
            Dim sequence As Xml.Schema.XmlSchemaSequence = New Xml.Schema.XmlSchemaSequence()
            ' A fresh DataSet is created only to read its Namespace and its serializable schema;
            ' no data passes through it.
            Dim ds As dsCALSAVOGeneral = New dsCALSAVOGeneral()
            ' The first wildcard accepts zero or more elements from the XML Schema namespace, so
            ' an inline schema may appear or not; Lax validates them only when a definition is
            ' known.
            Dim any1 As Xml.Schema.XmlSchemaAny = New Xml.Schema.XmlSchemaAny()
            any1.Namespace = "http://www.w3.org/2001/XMLSchema"
            any1.MinOccurs = New Decimal(0)
            any1.MaxOccurs = Decimal.MaxValue
            any1.ProcessContents = Xml.Schema.XmlSchemaContentProcessing.Lax
            sequence.Items.Add(any1)
            ' The second wildcard requires at least one element from the diffgram namespace;
            ' MaxOccurs is left at its default of one.
            Dim any2 As Xml.Schema.XmlSchemaAny = New Xml.Schema.XmlSchemaAny()
            any2.Namespace = "urn:schemas-microsoft-com:xml-diffgram-v1"
            any2.MinOccurs = New Decimal(1)
            any2.ProcessContents = Xml.Schema.XmlSchemaContentProcessing.Lax
            sequence.Items.Add(any2)
            ' The fixed namespace and tableTypeName attributes let a reader tie the XML back to
            ' this DataSet and this table class.
            Dim attribute1 As Xml.Schema.XmlSchemaAttribute = New Xml.Schema.XmlSchemaAttribute()
            attribute1.Name = "namespace"
            attribute1.FixedValue = ds.Namespace
            type.Attributes.Add(attribute1)
            Dim attribute2 As Xml.Schema.XmlSchemaAttribute = New Xml.Schema.XmlSchemaAttribute()
            attribute2.Name = "tableTypeName"
            attribute2.FixedValue = "paaDORDAVIORptTypeSelectByAssociateByRptTypeDataTable"
            type.Attributes.Add(attribute2)
            type.Particle = sequence
            Dim dsSchema As Xml.Schema.XmlSchema = ds.GetSchemaSerializable
            ' The comparison work runs only when xs already holds some schema for the same target
            ' namespace; otherwise the code falls through to the Add.
            If xs.Contains(dsSchema.TargetNamespace) Then
                Dim s1 As IO.MemoryStream = New IO.MemoryStream()
                Dim s2 As IO.MemoryStream = New IO.MemoryStream()
                Try 
                    Dim schema As Xml.Schema.XmlSchema = Nothing
                    ' Serializes the DataSet's schema once into s1, so every candidate is compared
                    ' against the same bytes.
                    dsSchema.Write(s1)
                    Dim schemas As Collections.IEnumerator = xs.Schemas(dsSchema.TargetNamespace).GetEnumerator
                    Do While schemas.MoveNext
                        schema = CType(schemas.Current,Xml.Schema.XmlSchema)
                        ' Truncating s2 lets one stream be reused for each candidate, so bytes
                        ' from a longer earlier schema cannot linger.
                        s2.SetLength(0)
                        schema.Write(s2)
                        ' Equal length is a quick filter; a candidate of a different length cannot
                        ' match, so the byte loop is skipped.
                        If (s1.Length = s2.Length) Then
                            s1.Position = 0
                            s2.Position = 0
                            
                            ' Reads both streams in step and stops at the end of s1 or at the
                            ' first differing byte. For two identical 10-byte schemas the loop
                            ' ends with Position 10; if byte 3 differs, it stops with Position 4.
                            Do While ((s1.Position <> s1.Length)  _
                                        AndAlso (s1.ReadByte = s2.ReadByte))
                                
                                
                            Loop
                            ' Position equal to Length means every byte matched, so an identical
                            ' schema is already registered and the method returns without adding a
                            ' duplicate.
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
            ' Reached when no schema shares the namespace or none is byte-identical, so a schema
            ' with the same namespace but different content does not stop the add.
            xs.Add(dsSchema)
            Return type
        End Function
    End Class
    
    '''<summary>
    '''Represents the strongly named DataTable class.
    '''</summary>
    <Serializable(),  _
     XmlSchemaProviderAttribute("GetTypedTableSchema")>  _
    Partial Public Class aaDORDAVIORptWizardTemplateSaveDataTable
        Inherits TypedTableBase(Of aaDORDAVIORptWizardTemplateSaveRow)
        
        ''' <summary>
        ''' Each of these fields caches one DataColumn of the table, and the matching ...Column
        ''' property returns it without a name lookup.
        ''' </summary>
        Private columnvaRptName As DataColumn
        
        Private columnqRptType As DataColumn
        
        Private columnvaRptTitle As DataColumn
        
        Private columnnvTableName As DataColumn
        
        Private columnnvProcedure As DataColumn
        
        Private columnnvDisplay As DataColumn
        
        Private columnnvLink As DataColumn
        
        Private columnnvParam As DataColumn
        
        Private columnnvOperator As DataColumn
        
        Private columnnvVal As DataColumn
        
        Private columnFile As DataColumn
        
        Private columnEditorList As DataColumn
        
        Private columnViewerList As DataColumn
        
        Private columnUDParamList As DataColumn
        
        Private columnUDParamControl As DataColumn
        
        Private columnUDParamDefVal As DataColumn
        
        Private columnUDParamTag As DataColumn
        
        Private columndtCreateOn As DataColumn
        
        Private columnCreateBy As DataColumn
        
        Private columndtLastModified As DataColumn
        
        ''' <summary>
        ''' The table name is set before InitClass runs. BeginInit and EndInit bracket the setup so
        ''' the table completes its initialization once, after the columns are built.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub New()
            MyBase.New
            Me.TableName = "aaDORDAVIORptWizardTemplateSave"
            Me.BeginInit
            Me.InitClass
            Me.EndInit
        End Sub
        
        ''' <summary>
        ''' Copies table-level settings from an existing table, but no columns or rows.
        ''' table.DataSet must not be Nothing, because each test reads from it.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Friend Sub New(ByVal table As DataTable)
            MyBase.New
            Me.TableName = table.TableName
            ' CaseSensitive, Locale and Namespace are copied only when the source table overrides
            ' its DataSet's value; otherwise this table keeps following its own DataSet.
            If (table.CaseSensitive <> table.DataSet.CaseSensitive) Then
                Me.CaseSensitive = table.CaseSensitive
            End If
            ' Cultures are compared by their string names, so "en-US" against "fr-FR" counts as a
            ' difference and the locale is copied.
            If (table.Locale.ToString <> table.DataSet.Locale.ToString) Then
                Me.Locale = table.Locale
            End If
            If (table.Namespace <> table.DataSet.Namespace) Then
                Me.Namespace = table.Namespace
            End If
            ' Prefix and MinimumCapacity are copied every time, with no comparison against the
            ' DataSet.
            Me.Prefix = table.Prefix
            Me.MinimumCapacity = table.MinimumCapacity
        End Sub
        
        ''' <summary>
        ''' Used during deserialization: the base constructor restores the columns from info first,
        ''' and InitVars runs afterwards because binding by name needs those columns to exist.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Protected Sub New(ByVal info As SerializationInfo, ByVal context As StreamingContext)
            MyBase.New(info, context)
            Me.InitVars
        End Sub
        
        ''' <summary>
        ''' Like the other ...Column properties, this returns the cached field; passing the
        ''' DataColumn itself to a row indexer avoids a name lookup on each access.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property vaRptNameColumn() As DataColumn
            Get
                Return Me.columnvaRptName
            End Get
        End Property
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property qRptTypeColumn() As DataColumn
            Get
                Return Me.columnqRptType
            End Get
        End Property
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property vaRptTitleColumn() As DataColumn
            Get
                Return Me.columnvaRptTitle
            End Get
        End Property
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property nvTableNameColumn() As DataColumn
            Get
                Return Me.columnnvTableName
            End Get
        End Property
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property nvProcedureColumn() As DataColumn
            Get
                Return Me.columnnvProcedure
            End Get
        End Property
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property nvDisplayColumn() As DataColumn
            Get
                Return Me.columnnvDisplay
            End Get
        End Property
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property nvLinkColumn() As DataColumn
            Get
                Return Me.columnnvLink
            End Get
        End Property
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property nvParamColumn() As DataColumn
            Get
                Return Me.columnnvParam
            End Get
        End Property
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property nvOperatorColumn() As DataColumn
            Get
                Return Me.columnnvOperator
            End Get
        End Property
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property nvValColumn() As DataColumn
            Get
                Return Me.columnnvVal
            End Get
        End Property
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property FileColumn() As DataColumn
            Get
                Return Me.columnFile
            End Get
        End Property
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property EditorListColumn() As DataColumn
            Get
                Return Me.columnEditorList
            End Get
        End Property
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property ViewerListColumn() As DataColumn
            Get
                Return Me.columnViewerList
            End Get
        End Property
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property UDParamListColumn() As DataColumn
            Get
                Return Me.columnUDParamList
            End Get
        End Property
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property UDParamControlColumn() As DataColumn
            Get
                Return Me.columnUDParamControl
            End Get
        End Property
        
        ''' <summary>
        ''' Returns the cached field as is, so it is Nothing if the field was never bound on this
        ''' instance.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property UDParamDefValColumn() As DataColumn
            Get
                Return Me.columnUDParamDefVal
            End Get
        End Property
        
    End Class
    
End Class
End Namespace
